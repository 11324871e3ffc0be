''' <summary>
''' Computes gear ratios and travel per motor revolution for a four-by-four grid of motor and axle
''' tooth counts, using four tire diameters. Each edit to a tire box or a tooth-count selection
''' calls Berechne, which recalculates and redisplays all sixteen ratios, all sixteen distances and
''' all four circumferences. The first three columns are restored from Form2Data on Load and written
''' back on Closing. The fourth column is seeded on every Load from AktMoRitzel, AktARitzel and
''' AktReifenD and is not saved. A context menu copies and pastes text between the four tire boxes
''' through CopyString.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Holds the text copied by MenuItem1_Click. It stays Nothing until the first copy, and in VB
    ''' Nothing compares equal to "", so MenuItem2_Click treats that case as nothing to paste.
    ''' </summary>
    Dim CopyString As String

    ''' <summary>
    ''' Saves only the first three tire, axle and motor values. Column four is not kept because Load
    ''' always reseeds it from the Akt values.
    ''' </summary>
    Private Sub Form2_Closing(ByVal sender As Object, _
            ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        With Form2Data
            .Reifen1 = Me.Reifen1.Text
            .Reifen2 = Me.Reifen2.Text
            .Reifen3 = Me.Reifen3.Text
            .AchsRitzel1 = Me.cmbAchse1.Text
            .AchsRitzel2 = Me.cmbAchse2.Text
            .AchsRitzel3 = Me.cmbAchse3.Text
            .MotorRitzel1 = Me.cmbMot1.Text
            .MotorRitzel2 = Me.cmbMot2.Text
            .MotorRitzel3 = Me.cmbMot3.Text
        End With
    End Sub

    Private Sub Form2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Zaehne As Single
        ' Fills the lists only once, so a second Load on the same instance does not add duplicate
        ' entries. Motor counts run from 7 to 20 (14 items) and axle counts from 23 to 50 (28
        ' items).
        If cmbMot1.Items.Count = 0 Then
            Zaehne = 7
            Do
                cmbMot1.Items.Add(Zaehne.ToString)
                cmbMot2.Items.Add(Zaehne.ToString)
                cmbMot3.Items.Add(Zaehne.ToString)
                cmbMot4.Items.Add(Zaehne.ToString)
                Zaehne = Zaehne + 1
            Loop Until Zaehne > 20
            Zaehne = 23
            Do
                cmbAchse1.Items.Add(Zaehne.ToString)
                cmbAchse2.Items.Add(Zaehne.ToString)
                cmbAchse3.Items.Add(Zaehne.ToString)
                cmbAchse4.Items.Add(Zaehne.ToString)
                Zaehne = Zaehne + 1
            Loop Until Zaehne > 50


        End If
        ' The defaults are set first and then overwritten by any stored values. Each Reifen
        ' assignment raises TextChanged, which calls Berechne, so the calculation runs several
        ' times during Load while the form is only partly filled.
        cmbMot1.Text = "9"
        cmbMot2.Text = "10"
        cmbMot3.Text = "11"
        cmbMot4.Text = AktMoRitzel
        cmbAchse1.Text = "28"
        cmbAchse2.Text = "29"
        cmbAchse3.Text = "30"
        cmbAchse4.Text = AktARitzel
        Reifen1.Text = "19.0"
        Reifen2.Text = "19.0"
        Reifen3.Text = "19.0"
        Reifen4.Text = AktReifenD
        ' A stored value replaces the default only when it is non-empty. On the first opening
        ' nothing has been saved yet, so the defaults such as 9/28 and 19.0 remain.
        With Form2Data
            If .Reifen1 <> "" Then
                Me.Reifen1.Text = .Reifen1
            End If
            If .Reifen2 <> "" Then
                Me.Reifen2.Text = .Reifen2
            End If
            If .Reifen3 <> "" Then
                Me.Reifen3.Text = .Reifen3
            End If
            If .AchsRitzel1 <> "" Then
                Me.cmbAchse1.Text = .AchsRitzel1
            End If
            If .AchsRitzel2 <> "" Then
                Me.cmbAchse2.Text = .AchsRitzel2
            End If
            If .AchsRitzel3 <> "" Then
                Me.cmbAchse3.Text = .AchsRitzel3
            End If
            If .MotorRitzel1 <> "" Then
                Me.cmbMot1.Text = .MotorRitzel1
            End If
            If .MotorRitzel2 <> "" Then
                Me.cmbMot2.Text = .MotorRitzel2
            End If
            If .MotorRitzel3 <> "" Then
                Me.cmbMot3.Text = .MotorRitzel3
            End If
        End With
    End Sub

    Private Sub Berechne()      'Redundanz !!!
        ' The layout is R(4*m + a) = axle a / motor m, with m and a running from 0 to 3. For
        ' example, axle 28 over motor 9 gives R(0) = 3.111.
        Dim R(15) As Double     'Übersetzungen
        Dim Uf(3) As Double     'Umfang
        Dim WEG(15) As Double   'zurückgelegte Wegstrecke pro Touren
        ' Val reads the leading number and gives 0 for text that is not numeric. A motor value of
        ' 0 makes the Double division produce Infinity or NaN rather than raising an error, and
        ' Format then shows that result.
        R(0) = Val(cmbAchse1.Text) / Val(cmbMot1.Text)
        R(1) = Val(cmbAchse2.Text) / Val(cmbMot1.Text)
        R(2) = Val(cmbAchse3.Text) / Val(cmbMot1.Text)
        R(3) = Val(cmbAchse4.Text) / Val(cmbMot1.Text)

        R(4) = Val(cmbAchse1.Text) / Val(cmbMot2.Text)
        R(5) = Val(cmbAchse2.Text) / Val(cmbMot2.Text)
        R(6) = Val(cmbAchse3.Text) / Val(cmbMot2.Text)
        R(7) = Val(cmbAchse4.Text) / Val(cmbMot2.Text)

        R(8) = Val(cmbAchse1.Text) / Val(cmbMot3.Text)
        R(9) = Val(cmbAchse2.Text) / Val(cmbMot3.Text)
        R(10) = Val(cmbAchse3.Text) / Val(cmbMot3.Text)
        R(11) = Val(cmbAchse4.Text) / Val(cmbMot3.Text)

        R(12) = Val(cmbAchse1.Text) / Val(cmbMot4.Text)
        R(13) = Val(cmbAchse2.Text) / Val(cmbMot4.Text)
        R(14) = Val(cmbAchse3.Text) / Val(cmbMot4.Text)
        R(15) = Val(cmbAchse4.Text) / Val(cmbMot4.Text)

        'Umfänge (Pi * Durchmesser)
        Uf(0) = Val(Replace(Reifen1.Text, ",", ".")) * 3.141592654 'PI
        ' Commas are replaced because Val only accepts a period as the decimal separator. With the
        ' replacement, "19,0" becomes 19 and the circumference is 19 * 3.141592654 ≈ 59.69.
        Uf(1) = Val(Replace(Reifen2.Text, ",", ".")) * 3.141592654 'PI
        Uf(2) = Val(Replace(Reifen3.Text, ",", ".")) * 3.141592654 'PI
        Uf(3) = Val(Replace(Reifen4.Text, ",", ".")) * 3.141592654 'PI

        'Wegstrecke pro Touren
        WEG(0) = Uf(0) / R(0)
        ' WEG(i) = Uf(i Mod 4) / R(i), so tire k is paired with axle column k, whatever the motor
        ' row. For example, WEG(0) = 59.690 / 3.111 ≈ 19.186.
        WEG(1) = Uf(1) / R(1)
        WEG(2) = Uf(2) / R(2)
        WEG(3) = Uf(3) / R(3)
        WEG(4) = Uf(0) / R(4)
        WEG(5) = Uf(1) / R(5)
        WEG(6) = Uf(2) / R(6)
        WEG(7) = Uf(3) / R(7)
        WEG(8) = Uf(0) / R(8)
        WEG(9) = Uf(1) / R(9)
        WEG(10) = Uf(2) / R(10)
        WEG(11) = Uf(3) / R(11)
        WEG(12) = Uf(0) / R(12)
        WEG(13) = Uf(1) / R(13)
        WEG(14) = Uf(2) / R(14)
        WEG(15) = Uf(3) / R(15)

        'Übersetzungen anzeigen
        UE1.Text = Format(R(0), "0.000")
        ' The label numbers do not follow the array order. The fourth-axle entries of the first
        ' three motor rows go to UE10, UE11 and UE12, while the fourth motor row goes to UE13
        ' through UE16. The WEG labels follow the same pattern.
        UE2.Text = Format(R(1), "0.000")
        UE3.Text = Format(R(2), "0.000")
        UE10.Text = Format(R(3), "0.000")
        UE4.Text = Format(R(4), "0.000")
        UE5.Text = Format(R(5), "0.000")
        UE6.Text = Format(R(6), "0.000")
        UE11.Text = Format(R(7), "0.000")
        UE7.Text = Format(R(8), "0.000")
        UE8.Text = Format(R(9), "0.000")
        UE9.Text = Format(R(10), "0.000")
        UE12.Text = Format(R(11), "0.000")
        UE13.Text = Format(R(12), "0.000")
        UE14.Text = Format(R(13), "0.000")
        UE15.Text = Format(R(14), "0.000")
        UE16.Text = Format(R(15), "0.000")

        'Wegstrecke pro Tour anzeigen
        WEG1.Text = Format(WEG(0), "0.000")
        WEG2.Text = Format(WEG(1), "0.000")
        WEG3.Text = Format(WEG(2), "0.000")
        WEG10.Text = Format(WEG(3), "0.000")
        WEG4.Text = Format(WEG(4), "0.000")
        WEG5.Text = Format(WEG(5), "0.000")
        WEG6.Text = Format(WEG(6), "0.000")
        WEG11.Text = Format(WEG(7), "0.000")
        WEG7.Text = Format(WEG(8), "0.000")
        WEG8.Text = Format(WEG(9), "0.000")
        WEG9.Text = Format(WEG(10), "0.000")
        WEG12.Text = Format(WEG(11), "0.000")
        WEG13.Text = Format(WEG(12), "0.000")
        WEG14.Text = Format(WEG(13), "0.000")
        WEG15.Text = Format(WEG(14), "0.000")
        WEG16.Text = Format(WEG(15), "0.000")

        'Umfänge anzeigen
        Umf1.Text = Format(Uf(0), "00.00")
        ' The format "00.00" pads to at least two integer digits and rounds to two decimals. For
        ' example, 59.6903 is shown as 59.69.
        Umf2.Text = Format(Uf(1), "00.00")
        Umf3.Text = Format(Uf(2), "00.00")
        Umf4.Text = Format(Uf(3), "00.00")

    End Sub

    ''' <summary>
    ''' Each tire box recalculates the whole grid on every keystroke, not just the cells that use
    ''' that tire.
    ''' </summary>
    Private Sub Reifen1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reifen1.TextChanged
        Berechne()
    End Sub

    Private Sub Reifen2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reifen2.TextChanged
        Berechne()
    End Sub

    Private Sub Reifen3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reifen3.TextChanged
        Berechne()
    End Sub

    Private Sub Reifen4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reifen4.TextChanged
        Berechne()
    End Sub

    ''' <summary>
    ''' The tooth-count combo boxes recalculate when their selected item changes, whereas the tire
    ''' boxes react to any change in their text.
    ''' </summary>
    Private Sub cmbMot1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMot1.SelectedIndexChanged
        Berechne()
    End Sub

    Private Sub cmbMot2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMot2.SelectedIndexChanged
        Berechne()
    End Sub

    Private Sub cmbMot3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMot3.SelectedIndexChanged
        Berechne()
    End Sub

    Private Sub cmbMot4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMot4.SelectedIndexChanged
        Berechne()
    End Sub


    Private Sub cmbAchse1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAchse1.SelectedIndexChanged
        Berechne()
    End Sub

    Private Sub cmbAchse2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAchse2.SelectedIndexChanged
        Berechne()
    End Sub

    Private Sub cmbAchse3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAchse3.SelectedIndexChanged
        Berechne()
    End Sub

    Private Sub cmbAchse4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAchse4.SelectedIndexChanged
        Berechne()
    End Sub

    ''' <summary>
    ''' Copies from whichever tire box opened ContextMenu1. If the menu was opened on any other
    ''' control, CopyString keeps its previous value.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        If ContextMenu1.SourceControl Is Reifen1 Then
            CopyString = Reifen1.Text
        End If
        If ContextMenu1.SourceControl Is Reifen2 Then
            CopyString = Reifen2.Text
        End If
        If ContextMenu1.SourceControl Is Reifen3 Then
            CopyString = Reifen3.Text
        End If
        If ContextMenu1.SourceControl Is Reifen4 Then
            CopyString = Reifen4.Text
        End If
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' The paste does nothing until something non-empty has been copied. Writing into a Reifen
        ' box raises its TextChanged event, which recalculates the grid.
        If CopyString = "" Then Return
        If ContextMenu1.SourceControl Is Reifen1 Then
            Reifen1.Text = CopyString
        End If
        If ContextMenu1.SourceControl Is Reifen2 Then
            Reifen2.Text = CopyString
        End If
        If ContextMenu1.SourceControl Is Reifen3 Then
            Reifen3.Text = CopyString
        End If
        If ContextMenu1.SourceControl Is Reifen4 Then
            Reifen4.Text = CopyString
        End If
    End Sub


End Class
