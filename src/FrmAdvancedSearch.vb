''' <summary>
''' Narrows the main checkbook form's check list by check number, beneficiary and amount range,
''' within the company whose code sits in the main form's LblCompany.Tag. Load lists that company's
''' beneficiaries. The OK handler sets a filter on the main form's TblCheckBindingSource, refills
''' its table, then counts and totals the visible rows into the main form's labels. The key handlers
''' keep the text boxes to digits and make Enter step through the fields, the last one running the
''' search.
''' </summary>
Public Class FrmAdvancedSearch
    
    Private Sub FrmAdvancedSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' The filter is set before Fill so the combo only lists beneficiaries of the current
        ' company.
        LibBenifBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"
        Me.Lib_BenifTableAdapter.Fill(Me.CheckbookTrackingDataSet.Lib_Benif)
        CmbBenif.SelectedIndex = -1
        ' Sous Mono, SelectedIndex = -1 laisse le texte du premier bénéficiaire : il est effacé.
        CmbBenif.Text = ""

    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click

        Try

            FrmCheckbookTracking.TxtSearch.Text = Nothing
            FrmCheckbookTracking.CmbCheckBook.Text = Nothing

            ' Apostrophes are doubled so the name stays inside the quoted filter literal, e.g.
            ' ab'c becomes ab''c.
            Dim Benif As String = Replace(CmbBenif.Text, "'", "''")


            ' A check number takes precedence and the other fields are ignored. With only one
            ' amount, or nothing at all, no branch matches and the previous filter stays in force.
            If Not TxtNumCheck.Text = Nothing Then

                FrmCheckbookTracking.TblCheckBindingSource.Filter = "numcheck = '" & TxtNumCheck.Text & "'" & " and " & "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"

            ElseIf Not CmbBenif.Text = Nothing AndAlso Not TxtMnt1.Text = Nothing AndAlso Not TxtMnt2.Text = Nothing Then

                ' Amounts go in unquoted, which relies on the KeyPress handlers letting through
                ' only digits and backspace.
                FrmCheckbookTracking.TblCheckBindingSource.Filter = "beneficiaire = '" & Benif & "'" & " and " & "mntcheck >=" & TxtMnt1.Text & " and " & "mntcheck <=" & TxtMnt2.Text & " and " & "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"

            ElseIf CmbBenif.Text = Nothing AndAlso Not TxtMnt1.Text = Nothing AndAlso Not TxtMnt2.Text = Nothing Then

                FrmCheckbookTracking.TblCheckBindingSource.Filter = "mntcheck >=" & TxtMnt1.Text & " and " & "mntcheck <=" & TxtMnt2.Text & " and " & "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"

            ElseIf Not CmbBenif.Text = Nothing AndAlso TxtMnt1.Text = Nothing AndAlso TxtMnt2.Text = Nothing Then

                FrmCheckbookTracking.TblCheckBindingSource.Filter = "beneficiaire = '" & Benif & "'" & " and " & "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"

            End If

            ' The binding source's filter decides which reloaded rows reach the grid, so the
            ' counts below reflect the new search.
            FrmCheckbookTracking.TblCheckTableAdapter.Fill(FrmCheckbookTracking.CheckbookTrackingDataSet.TblCheck)

            If Not FrmCheckbookTracking.TblCheckDataGridView.Rows.Count = 0 Then
                Dim Total As Decimal = 0

                For n As Integer = 0 To FrmCheckbookTracking.TblCheckDataGridView.Rows.Count - 1
                    ' Column 6 holds the amount; a database null becomes an empty string here and
                    ' is skipped.
                    If Not FrmCheckbookTracking.TblCheckDataGridView.Rows(n).Cells(6).Value.ToString = Nothing Then
                        Total += FrmCheckbookTracking.TblCheckDataGridView.Rows(n).Cells(6).Value
                        ' The running total is rounded to three decimals after each addition, e.g.
                        ' 10.1234 + 5 gives 15.123.
                        Total = Decimal.Round(Total, 3).ToString("f3")
                    End If
                Next

                FrmCheckbookTracking.LblNbrChecks.Text = "Nombre des chèques : " & FrmCheckbookTracking.TblCheckDataGridView.Rows.Count

                If Total > 0 Then
                    ' The currency text follows the current culture, and the euro sign is
                    ' stripped.
                    Dim Sum As String = Replace(FormatCurrency(Total.ToString, 3), "€", "")
                    FrmCheckbookTracking.LblTotal.Text = "Total : " & Sum
                Else
                    FrmCheckbookTracking.LblTotal.Text = "Total : 0,000"
                End If

            Else

                FrmCheckbookTracking.LblNbrChecks.Text = "Nombre des chèques : 0"
                FrmCheckbookTracking.LblTotal.Text = "Total : 0,000"

            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
        End Try

    End Sub

    Private Sub TxtNumCheck_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtNumCheck.KeyPress

        ' Character 1 is what Ctrl+A produces; it selects all the text and is swallowed.
        If e.KeyChar = Convert.ToChar(1) Then
            CType(sender, TextBox).SelectAll()
            e.Handled = True
        End If

        Dim iNum As Short
        iNum = Asc(e.KeyChar)

        ' InStr returns 0 when the character is absent, which equals False, so anything but a
        ' digit or backspace is discarded.
        If InStr("0123456789" & Chr(8), Chr(iNum)) = False Then e.Handled = True

    End Sub

    Private Sub TxtMnt1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtMnt1.KeyPress

        If e.KeyChar = Convert.ToChar(1) Then
            CType(sender, TextBox).SelectAll()
            e.Handled = True
        End If

        Dim iNum As Short
        iNum = Asc(e.KeyChar)

        If InStr("0123456789" & Chr(8), Chr(iNum)) = False Then e.Handled = True

    End Sub

    Private Sub TxtMnt2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtMnt2.KeyPress

        If e.KeyChar = Convert.ToChar(1) Then
            CType(sender, TextBox).SelectAll()
            e.Handled = True
        End If

        Dim iNum As Short
        iNum = Asc(e.KeyChar)

        If InStr("0123456789" & Chr(8), Chr(iNum)) = False Then e.Handled = True

    End Sub

    Private Sub FrmAdvancedSearch_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        ' Focus is set on Shown because a control cannot take focus before the form is visible.
        TxtNumCheck.Focus()

    End Sub

    ''' <summary>
    ''' Enter moves through the fields in order: check number, beneficiary, first amount, second
    ''' amount.
    ''' </summary>
    Private Sub TxtNumCheck_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtNumCheck.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                CmbBenif.Focus()
        End Select

    End Sub

    Private Sub CmbBenif_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CmbBenif.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                TxtMnt1.Focus()
        End Select

    End Sub

    Private Sub TxtMnt1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtMnt1.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                TxtMnt2.Focus()
        End Select

    End Sub

    Private Sub TxtMnt2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtMnt2.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                ' The search handler ignores its arguments, so passing Nothing works.
                BtnOK_Click(Nothing, Nothing)
        End Select

    End Sub

    Private Sub CmbBenif_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CmbBenif.KeyPress

        If e.KeyChar = Convert.ToChar(1) Then
            CType(sender, ComboBox).SelectAll()
            e.Handled = True
        End If

    End Sub

End Class
