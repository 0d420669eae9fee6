Public Class calculatrices

    ' Base of the display (2, 8, 10 or 16), the value kept for the pending operation, and whether
    ' the next digit starts a new number.
    Dim Base As Integer = 10
    Dim Memoire As Double
    Dim Operation As String = Nothing
    Dim Nouveau As Boolean = True

    Private Sub calculatrices_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each touche As String In {"D", "E", "F", "CE", "A", "B", "C", "÷", "7", "8", "9", "×", "4", "5", "6", "-", "1", "2", "3", "+", "0", ",", "="}
            Dim bouton As New Button With {.Text = touche, .Dock = DockStyle.Fill, .Name = "Cmd" & touche}
            AddHandler bouton.Click, AddressOf Touche_Click
            TableLayoutPanel1.Controls.Add(bouton)
            If touche = "=" Then TableLayoutPanel1.SetColumnSpan(bouton, 2)
        Next

        ' The base chosen last time (its button's text is stored); decimal by default.
        Dim choix As RadioButton = GrpBase.Controls.OfType(Of RadioButton).FirstOrDefault(Function(r) r.Text = My.Settings.option_bin_oct_dec_hex)
        If choix Is Nothing Then choix = RdoDec
        choix.Checked = True
    End Sub

    Private Sub RdoBase_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdoBin.CheckedChanged, RdoOct.CheckedChanged, RdoDec.CheckedChanged, RdoHex.CheckedChanged
        Dim choix As RadioButton = CType(sender, RadioButton)
        If Not choix.Checked Then Exit Sub
        ' The number shown is carried over to the new base (its integer part outside decimal).
        Dim valeur As Double = Lire()
        Base = CInt(choix.Tag)
        Afficher(valeur)
        Nouveau = True
        ' Only the digits of the base can be typed, and the decimal comma only in decimal.
        For Each bouton As Button In TableLayoutPanel1.Controls
            bouton.Enabled = If(bouton.Text = ",", Base = 10, "0123456789ABCDEF".IndexOf(bouton.Text) < Base)
        Next
        My.Settings.option_bin_oct_dec_hex = choix.Text
        My.Settings.Save()
    End Sub

    Private Sub Touche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim touche As String = CType(sender, Button).Text
        Select Case touche
            Case "CE"
                TxtDisplay.Text = "0"
                Operation = Nothing
                Nouveau = True
            Case ","
                If Nouveau Then TxtDisplay.Text = "0"
                If Not TxtDisplay.Text.Contains(",") Then TxtDisplay.Text &= ","
                Nouveau = False
            Case "+", "-", "×", "÷", "="
                ' The pending operation is done once a second number has been typed.
                If Operation <> Nothing And Not Nouveau Then
                    Dim valeur As Double = Lire()
                    Select Case Operation
                        Case "+"
                            Memoire += valeur
                        Case "-"
                            Memoire -= valeur
                        Case "×"
                            Memoire *= valeur
                        Case "÷"
                            If valeur = 0 Then
                                MsgBox("Division par zéro impossible", vbCritical, My.Application.Info.Title)
                                TxtDisplay.Text = "0"
                                Operation = Nothing
                                Nouveau = True
                                Exit Sub
                            End If
                            Memoire /= valeur
                    End Select
                    Afficher(Memoire)
                End If
                Memoire = Lire()
                Operation = If(touche = "=", Nothing, touche)
                Nouveau = True
            Case Else
                If Nouveau Or TxtDisplay.Text = "0" Then TxtDisplay.Text = touche Else TxtDisplay.Text &= touche
                Nouveau = False
        End Select
    End Sub

    ''' <summary>
    ''' The number shown, read in the current base (in decimal with the comma of the culture).
    ''' </summary>
    Private Function Lire() As Double
        If Base = 10 Then Return CDbl(TxtDisplay.Text)
        Return Convert.ToInt64(TxtDisplay.Text, Base)
    End Function

    ''' <summary>
    ''' Shows the number in the current base; outside decimal only its integer part is kept.
    ''' </summary>
    Private Sub Afficher(ByVal valeur As Double)
        If Base = 10 Then
            TxtDisplay.Text = valeur.ToString
        Else
            TxtDisplay.Text = Convert.ToString(CLng(Fix(valeur)), Base).ToUpper
        End If
    End Sub
End Class
