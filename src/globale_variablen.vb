''' <summary>
''' Holds program-wide state shared across the program without qualification: control references,
''' the Doubles theta, rho and p_da, file-name strings, a print document with a bitmap, and five
''' tabb flags. Control fields stay Nothing until assigned.
''' </summary>
Module globale_variablen
    Public radiobutton1 As RadioButton
    Public neu As Boolean
    Public textbox1 As TextBox
    Public textbox2 As TextBox
    Public textbox3 As TextBox
    Public datetimepicker1 As DateTimePicker
    Public Vorgaben As GroupBox
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to this document's events. Assigning a new instance
    ''' moves those handlers to it.
    ''' </summary>
    Public WithEvents myPrintDocument As System.Drawing.Printing.PrintDocument
    Public myBitmap As Bitmap
    Public sdatei As String
    Public datname As String
    Public dateipfad As String

    Public theta As Double
    Public rho As Double
    Public p_da As Double

    ''' <summary>
    ''' The calculation modules read Form1's controls directly rather than these same-named fields.
    ''' </summary>
    Public P_e As TextBox
    Public V_pkt As TextBox
    Public V_pktLa As TextBox
    Public Y As TextBox
    Public eta_e As TextBox
    Public combowassertemp As ComboBox
    Public texttemp As TextBox

    Public Hges As TextBox
    Public Hs As TextBox
    Public dHDL As TextBox
    Public TextboxWasserdichte As TextBox
    Public Drehzahl As TextBox
    Public Saugzahl As TextBox
    Public DruckUW As TextBox
    Public HoeheNN As TextBox
    Public GeschwUW As TextBox
    Public etasl As TextBox
    Public verlSL As TextBox
    Public etaDL As TextBox
    Public verlDL As TextBox
    Public DruckDa As TextBox
    Public Halteenergie As TextBox
    Public zulSaughoehe As TextBox
    Public Labelwasserdichte As Label
    Public Labelwasserdruck As Label
    Public Warnung As Label
    Public combobox1 As ComboBox

    Public tabb1 As Boolean
    Public tabb2 As Boolean
    Public tabb3 As Boolean
    Public tabb4 As Boolean
    Public tabb5 As Boolean


End Module
