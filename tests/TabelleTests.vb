''' <summary>
''' One test a job of the table, then the branches that Berechne, the context menu and the start
''' rest on. All run in one class, so the forms are never used from two threads at once.
''' </summary>
Public Class TabelleTests
    Implements IDisposable

    Public Sub New()
        ' Each test starts as a new run of the program: nothing kept, no file yet.
        Form2Data = New Start.Form2Werte()
        DatenDatei = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(DatenDatei)
    End Sub

    ''' <summary>
    ''' Runs Lauf, which has a message loop of its own (the program, or an open menu), and does
    ''' Aktion once, on the loop's first idle moment.
    ''' </summary>
    Private Sub ImLeerlauf(ByVal Aktion As Action, ByVal Lauf As Action)
        Dim Erstes As Boolean = True
        Dim Leerlauf As EventHandler = Sub(sender, e)
                                           If Not Erstes Then Return
                                           Erstes = False
                                           Aktion()
                                       End Sub
        AddHandler Application.Idle, Leerlauf
        Try
            Lauf()
        Finally
            RemoveHandler Application.Idle, Leerlauf
        End Try
    End Sub

    ''' <summary>Runs the program's own Sub Main; Aktion gets the table, which is closed then.</summary>
    Private Sub StarteProgramm(ByVal Aktion As Action(Of Form2), ByVal ParamArray args() As String)
        ImLeerlauf(Sub()
                       Dim Tabelle As Form2 = Application.OpenForms(0)
                       Aktion(Tabelle)
                       Tabelle.Close()
                   End Sub, Sub() Start.Main(args))
    End Sub

    ''' <summary>
    ''' Opens the tyre boxes' context menu on Feld and clicks Eintrag; Escape then closes the menu,
    ''' as a click on an item would.
    ''' </summary>
    Private Sub Menue(ByVal f As Form2, ByVal Feld As Control, ByVal Eintrag As MenuItem)
        Dim Escape As Message = Message.Create(Feld.Handle, &H100, New IntPtr(Keys.Escape), IntPtr.Zero) ' WM_KEYDOWN
        ImLeerlauf(Sub()
                       Eintrag.PerformClick()
                       Feld.PreProcessMessage(Escape)
                   End Sub, Sub() f.ContextMenu1.Show(Feld, Drawing.Point.Empty))
    End Sub

    <Fact>
    Public Sub Start_OeffnetTabelleMitListenVorgabenUndAktuellerAbstimmung()
        Dim Gesehen As String = ""
        StarteProgramm(Sub(f) Gesehen = String.Join(" ", f.cmbMot1.Items(0), f.cmbMot1.Items(13), f.cmbMot3.Items.Count,
                                                   f.cmbAchse4.Items(0), f.cmbAchse4.Items(27), f.cmbAchse1.Items.Count,
                                                   f.cmbMot1.Text, f.cmbMot2.Text, f.cmbMot3.Text, f.cmbMot4.Text,
                                                   f.cmbAchse1.Text, f.cmbAchse2.Text, f.cmbAchse3.Text, f.cmbAchse4.Text,
                                                   f.Reifen1.Text, f.Reifen3.Text, f.Reifen4.Text, f.UE16.Text),
                       "12", "33", "20,5")
        Assert.Equal("7 20 14 23 50 28 9 10 11 12 28 29 30 33 19.0 19.0 20,5 2.750", Gesehen)
    End Sub

    <Fact>
    Public Sub Tabelle_BerechnetUebersetzungUmfangUndWeg()
        Using f As New Form2
            f.Show()
            Assert.Equal({"3.111", "59.69", "19.186"}, {f.UE1.Text, f.Umf1.Text, f.WEG1.Text})
            ' A later choice recomputes its row and column.
            f.cmbMot3.Text = "14"
            f.cmbAchse2.Text = "42"
            Assert.Equal({"3.000", "19.897"}, {f.UE8.Text, f.WEG8.Text})
        End Using
    End Sub

    <Fact>
    Public Sub Tabelle_DezimalkommaUndLeeresRitzel()
        Using f As New Form2
            f.Show()
            ' An emptied pinion box counts at the next recomputation, here the tyre's change.
            f.cmbMot1.Text = ""
            f.Reifen2.Text = "19,5"
            Assert.Equal({"61.26", "21.125"}, {f.Umf2.Text, f.WEG5.Text})
            ' The empty pinion: infinite ratio and 0 distance in its row, no error.
            Assert.Equal({Format(Double.PositiveInfinity, "0.000"), "0.000"}, {f.UE2.Text, f.WEG2.Text})
            Assert.Equal("2.800", f.UE4.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Kontextmenue_KopiertUndFuegtReifenwertEin()
        Using f As New Form2
            f.Show()
            f.Reifen1.Text = "20,5"
            ' Paste before any Copy leaves the box as it was.
            Menue(f, f.Reifen3, f.MenuItem2)
            Assert.Equal("19.0", f.Reifen3.Text)
            Menue(f, f.Reifen1, f.MenuItem1)
            Menue(f, f.Reifen3, f.MenuItem2)
            Assert.Equal({"20,5", "19.0", "64.40"}, {f.Reifen3.Text, f.Reifen2.Text, f.Umf3.Text})
        End Using
    End Sub

    <Fact>
    Public Sub Schliessen_BehaeltSpalten1bis3FuerDieNaechsteTabelle()
        AktMoRitzel = "13"
        Dim Erste As New Form2
        Erste.Show()
        Erste.Reifen2.Text = "20,5"
        Erste.cmbAchse3.Text = "35"
        Erste.cmbMot1.Text = "8"
        Erste.Reifen4.Text = "22"
        Erste.Close()
        Using Zweite As New Form2
            Zweite.Show()
            Assert.Equal({"19.0", "20,5", "28", "35", "8", "10", "13", "19.0"},
                         {Zweite.Reifen1.Text, Zweite.Reifen2.Text, Zweite.cmbAchse1.Text, Zweite.cmbAchse3.Text,
                          Zweite.cmbMot1.Text, Zweite.cmbMot2.Text, Zweite.cmbMot4.Text, Zweite.Reifen4.Text})
        End Using
    End Sub

    <Fact>
    Public Sub Start_BehaeltSpalten1bis3UeberDasProgrammendeHinaus()
        StarteProgramm(Sub(f)
                           f.Reifen1.Text = "21,5"
                           f.cmbAchse2.Text = "31"
                       End Sub)
        Form2Data = New Start.Form2Werte()
        Dim Gesehen As String = ""
        StarteProgramm(Sub(f) Gesehen = String.Join(" ", f.Reifen1.Text, f.cmbAchse2.Text, f.cmbAchse1.Text, f.cmbMot4.Text),
                       "11")
        Assert.Equal("21,5 31 28 11", Gesehen)
    End Sub
End Class
