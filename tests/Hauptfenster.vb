''' <summary>Startet Form1 so, wie das Programm es tut: über seine Standardinstanz, neu und sichtbar.</summary>
Module Programm
    ''' <summary>
    ''' My.Forms holds the default form instances, which argument-free procedures and Form2 reach by
    ''' class name.
    ''' </summary>
    Function Fenster() As Global.Kreiselpumpenberechnung.My.MyProject.MyForms
        Return Global.Kreiselpumpenberechnung.My.MyProject.Forms
    End Function

    Function NeuesForm1() As Form1
        ' Assigning Nothing disposes the current default Form1, and the next read creates a new
        ' one, so each test starts from a fresh form.
        Fenster.Form1 = Nothing
        Dim f As Form1 = Fenster.Form1
        f.Show()
        ' Pending messages are handled so the form's startup events have run before the test reads
        ' any control.
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Löst ein Ereignis aus, das sich nicht per Code klicken lässt (OnScroll, OnClick).</summary>
    Sub Ausloesen(c As Control, ereignis As String)
        c.GetType().GetMethod("On" & ereignis, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Zieht einen Regler auf einen Wert, wie es der Benutzer tut.</summary>
    Sub Regler(r As TrackBar, wert As Integer)
        ' Setting Value raises ValueChanged but not Scroll, so Scroll is raised here as a drag
        ' would raise it.
        r.Value = wert
        Ausloesen(r, "Scroll")
    End Sub
End Module

Public Class Hauptfenster

    <Fact>
    Public Sub Sechs_Seiten_und_Hilfetext()
        Dim f = NeuesForm1()
        Dim seiten = f.TabControl1.TabPages.Cast(Of TabPage).Select(Function(t) t.Text)
        Assert.Equal({"Startseite", "Vorgaben", "Pumpenbauart", "Abmessungen I", "Abmessungen II", "Hilfe"}, seiten)
        Assert.Contains("Berechne Geometriedaten", f.RichTextBox1.Text)
        Assert.NotEmpty(f.ToolTip1.GetToolTip(f.eta_e))
    End Sub

    <Fact>
    Public Sub Weiter_und_Zurueck_laufen_im_Kreis()
        Dim f = NeuesForm1()
        ' From the start page, Button1 wraps back to the last page, index 5, and Button2 wraps
        ' forward from 5 to 0.
        f.Button1.PerformClick()
        Assert.Equal(5, f.TabControl1.SelectedIndex)
        f.Button2.PerformClick()
        Assert.Equal(0, f.TabControl1.SelectedIndex)
        f.Button2.PerformClick()
        Assert.Equal(1, f.TabControl1.SelectedIndex)
    End Sub

    <Fact>
    Public Sub Vorhandenes_Dokument_ohne_Dateiname_bleibt_auf_Startseite()
        Dim f = NeuesForm1()
        ' Choosing RadioButton2 without a file name must disable Button2, refuse any page change
        ' and turn TextBox3 red.
        f.RadioButton2.Checked = True
        Assert.False(f.Button2.Enabled)
        f.TabControl1.SelectedIndex = 3
        Assert.Equal(0, f.TabControl1.SelectedIndex)
        Assert.Equal(Color.Red, f.TextBox3.BackColor)
    End Sub

    <Fact>
    Public Sub Beenden_fragt_und_Nein_schliesst_nur_die_Frage()
        Dim f = NeuesForm1()
        f.Button6.PerformClick()
        Dim frage = Fenster.Form2
        Assert.True(frage.Visible)
        ' Form2's Button2 only closes the question itself, and a modeless form that is shown and
        ' then closed is disposed.
        frage.Button2.PerformClick()
        Assert.True(frage.IsDisposed)
        Assert.True(f.Visible)
    End Sub

    <Fact>
    Public Sub Beenden_mit_Ja_schliesst_das_Hauptfenster()
        Dim f = NeuesForm1()
        f.Button6.PerformClick()
        ' Form2's Button1 also closes Form1's default instance, which is f here because NeuesForm1
        ' made it the default.
        Fenster.Form2.Button1.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
