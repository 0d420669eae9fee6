''' <summary>
''' Shows a report of cheques with status Instance or Impayé, filtered and sorted by the choices on
''' FrmFilterRptChecksRapproches. On load it fills QueryCheck and builds the header texts. It then
''' sets a RowFilter and Sort on the table's DefaultView, binds that view to the report's
''' BindingSource, passes seven parameters and refreshes the viewer. Every filter value is read from
''' controls on FrmFilterRptChecksRapproches and FrmCheckbookTracking, so both forms must hold their
''' values before this form loads. Escape closes the form, and activating or leaving the form calls
''' SaveMemory.
''' </summary>
Public Class FrmReportChecksRapproches

    ''' <summary>
    ''' The steps run in a fixed order: fill the data, build the texts, set the filter and sort on
    ''' the view, bind, set the parameters, then render. The report only draws at RefreshReport, so
    ''' everything that changes its content must come before that call.
    ''' </summary>
    Private Sub FrmReportChecksRapproches_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Narrowing by company, status and the user's choices is not done in this call; it is
        ' applied afterwards on the DefaultView of the filled table.
        QueryCheckTableAdapter.Fill(Me.CheckbookTrackingDataSet.QueryCheck)

        'Paramétres d'impression 
        Dim str_date_print As String = "Edité le : " & Today.ToLongDateString & " à " & TimeOfDay.ToShortTimeString
        Dim str_checkbook As String = Nothing
        ' The user name is the text shown on the main form's label, passed to the report unchanged
        ' as str_user.
        Dim str_user As String = FrmCheckbookTracking.LblUsername.Text
        ' Set below to a fixed list; it is not read from the filter form.
        Dim str_statut As String = Nothing

        ' This builds the header text only; the row filter is built separately below, so the two
        ' ladders must be changed together. When CheckBox1 is unchecked, the header is always
        ' "CmbCheckBook.Tag - CmbCheckBook.Text", whatever the other boxes are. When CheckBox1 is
        ' checked, unchecked CheckBox3 adds the bank and unchecked CheckBox4 adds the year. For
        ' example, with both unchecked, bank B and year 2024 give "Tous les chéquiers de la banque
        ' B en 2024".
        If FrmFilterRptChecksRapproches.CheckBox4.Checked = True AndAlso FrmFilterRptChecksRapproches.CheckBox3.Checked = True Then
            If FrmFilterRptChecksRapproches.CheckBox1.Checked = False Then
                ' The & operator turns the combo's Tag object into text, so the header reads like
                ' "7 - label" when Tag holds 7.
                str_checkbook = FrmFilterRptChecksRapproches.CmbCheckBook.Tag & " - " & FrmFilterRptChecksRapproches.CmbCheckBook.Text
            Else
                str_checkbook = "Tous les chéquiers"
            End If

        ElseIf FrmFilterRptChecksRapproches.CheckBox4.Checked = False AndAlso FrmFilterRptChecksRapproches.CheckBox3.Checked = True Then
            If FrmFilterRptChecksRapproches.CheckBox1.Checked = False Then
                str_checkbook = FrmFilterRptChecksRapproches.CmbCheckBook.Tag & " - " & FrmFilterRptChecksRapproches.CmbCheckBook.Text
            Else
                str_checkbook = "Tous les chéquiers en " & FrmFilterRptChecksRapproches.CmbYear.Text
            End If

        ElseIf FrmFilterRptChecksRapproches.CheckBox4.Checked = True AndAlso FrmFilterRptChecksRapproches.CheckBox3.Checked = False Then
            If FrmFilterRptChecksRapproches.CheckBox1.Checked = False Then
                str_checkbook = FrmFilterRptChecksRapproches.CmbCheckBook.Tag & " - " & FrmFilterRptChecksRapproches.CmbCheckBook.Text
            Else
                str_checkbook = "Tous les chéquiers de la banque " & FrmFilterRptChecksRapproches.CmbBank.Text
            End If

        ElseIf FrmFilterRptChecksRapproches.CheckBox4.Checked = False AndAlso FrmFilterRptChecksRapproches.CheckBox3.Checked = False Then
            If FrmFilterRptChecksRapproches.CheckBox1.Checked = False Then
                str_checkbook = FrmFilterRptChecksRapproches.CmbCheckBook.Tag & " - " & FrmFilterRptChecksRapproches.CmbCheckBook.Text
            Else
                str_checkbook = "Tous les chéquiers de la banque " & FrmFilterRptChecksRapproches.CmbBank.Text & " en " & FrmFilterRptChecksRapproches.CmbYear.Text
            End If
        End If

        ' This text names the same two statuses as the statut in(...) clause in every filter
        ' below, so changing the statuses means editing both places.
        str_statut = "Instance,Impayé"

        'Application des filtres
        If FrmFilterRptChecksRapproches.CheckBox4.Checked = True AndAlso FrmFilterRptChecksRapproches.CheckBox3.Checked = True Then
            ' Each filter always keeps statut and cod_soc. CheckBox1 unchecked adds idcheckbook.
            ' CheckBox2 unchecked adds beneficiaire. CheckBox4 unchecked adds the CmbYear date
            ' range. CheckBox3 unchecked adds libbanc. The filter values come straight from the
            ' filter form's controls, which must already be set when this form loads.
            If FrmFilterRptChecksRapproches.CheckBox2.Checked = True Then
                ' Checkbook and beneficiary are not restricted here, and neither are year or bank,
                ' so only the checkbook choice decides between the two filters.
                If FrmFilterRptChecksRapproches.CheckBox1.Checked = False Then
                    ' For example, CmbCheckBook.Tag 7 and LblCompany.Tag S1 give "idcheckbook='7'
                    ' and statut in('Instance','Impayé') and cod_soc ='S1'".
                    Me.CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksRapproches.CmbCheckBook.Tag & "'" & " and statut in('Instance','Impayé')" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"
                Else
                    ' This is reached only when CheckBox1 is checked, so the test always passes
                    ' and the filter leaves out idcheckbook.
                    If FrmFilterRptChecksRapproches.CheckBox1.Checked = True Then
                        Me.CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "statut in('Instance','Impayé')" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"
                    End If
                End If
            Else
                If FrmFilterRptChecksRapproches.CheckBox1.Checked = False Then
                    ' Each single quote in the beneficiary is doubled so the string literal in the
                    ' view expression stays closed; for example, O'Neil becomes 'O''Neil'.
                    Me.CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksRapproches.CmbCheckBook.Tag & "'" & " and statut in('Instance','Impayé')" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and beneficiaire ='" & FrmFilterRptChecksRapproches.CmbBenif.Text.Replace("'", "''") & "'"
                Else
                    If FrmFilterRptChecksRapproches.CheckBox1.Checked = True Then
                        Me.CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "statut in('Instance','Impayé')" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and beneficiaire ='" & FrmFilterRptChecksRapproches.CmbBenif.Text.Replace("'", "''") & "'"
                    End If
                End If
            End If

        ElseIf FrmFilterRptChecksRapproches.CheckBox4.Checked = False AndAlso FrmFilterRptChecksRapproches.CheckBox3.Checked = True Then
            If FrmFilterRptChecksRapproches.CheckBox2.Checked = True Then
                If FrmFilterRptChecksRapproches.CheckBox1.Checked = False Then
                    ' The year range compares datecheckbook with text bounds. For CmbYear.Text
                    ' 2024 the bounds are 01/01/2024 and 31/12/2024, written day first.
                    Me.CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksRapproches.CmbCheckBook.Tag & "'" & " and statut in('Instance','Impayé')" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksRapproches.CmbYear.Text & "'" & " AND datecheckbook <= '31/12/" & FrmFilterRptChecksRapproches.CmbYear.Text & "'"
                Else
                    If FrmFilterRptChecksRapproches.CheckBox1.Checked = True Then
                        Me.CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "statut in('Instance','Impayé')" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksRapproches.CmbYear.Text & "'" & " AND datecheckbook <= '31/12/" & FrmFilterRptChecksRapproches.CmbYear.Text & "'"
                    End If
                End If
            Else
                If FrmFilterRptChecksRapproches.CheckBox1.Checked = False Then
                    ' This filter combines checkbook, status, company, beneficiary and the year
                    ' range; only the bank is left open.
                    Me.CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksRapproches.CmbCheckBook.Tag & "'" & " and statut in('Instance','Impayé')" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and beneficiaire ='" & FrmFilterRptChecksRapproches.CmbBenif.Text.Replace("'", "''") & "'" & " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksRapproches.CmbYear.Text & "'" & " AND datecheckbook <= '31/12/" & FrmFilterRptChecksRapproches.CmbYear.Text & "'"
                Else
                    If FrmFilterRptChecksRapproches.CheckBox1.Checked = True Then
                        Me.CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "statut in('Instance','Impayé')" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and beneficiaire ='" & FrmFilterRptChecksRapproches.CmbBenif.Text.Replace("'", "''") & "'" & " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksRapproches.CmbYear.Text & "'" & " AND datecheckbook <= '31/12/" & FrmFilterRptChecksRapproches.CmbYear.Text & "'"
                    End If
                End If
            End If


        ElseIf FrmFilterRptChecksRapproches.CheckBox4.Checked = True AndAlso FrmFilterRptChecksRapproches.CheckBox3.Checked = False Then
            If FrmFilterRptChecksRapproches.CheckBox2.Checked = True Then
                If FrmFilterRptChecksRapproches.CheckBox1.Checked = False Then
                    ' The bank clause matches libbanc against CmbBank.Text, with quotes doubled as
                    ' for the beneficiary.
                    Me.CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksRapproches.CmbCheckBook.Tag & "'" & " and statut in('Instance','Impayé')" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and libbanc ='" & FrmFilterRptChecksRapproches.CmbBank.Text.Replace("'", "''") & "'"
                Else
                    If FrmFilterRptChecksRapproches.CheckBox1.Checked = True Then
                        Me.CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "statut in('Instance','Impayé')" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and libbanc ='" & FrmFilterRptChecksRapproches.CmbBank.Text.Replace("'", "''") & "'"
                    End If
                End If
            Else
                If FrmFilterRptChecksRapproches.CheckBox1.Checked = False Then
                    ' The bank is restricted here but not the year, so no datecheckbook clause
                    ' appears.
                    Me.CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksRapproches.CmbCheckBook.Tag & "'" & " and statut in('Instance','Impayé')" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and beneficiaire ='" & FrmFilterRptChecksRapproches.CmbBenif.Text.Replace("'", "''") & "'" & " and libbanc ='" & FrmFilterRptChecksRapproches.CmbBank.Text.Replace("'", "''") & "'"
                Else
                    If FrmFilterRptChecksRapproches.CheckBox1.Checked = True Then
                        Me.CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "statut in('Instance','Impayé')" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and beneficiaire ='" & FrmFilterRptChecksRapproches.CmbBenif.Text.Replace("'", "''") & "'" & " and libbanc ='" & FrmFilterRptChecksRapproches.CmbBank.Text.Replace("'", "''") & "'"
                    End If
                End If
            End If

        ElseIf FrmFilterRptChecksRapproches.CheckBox4.Checked = False AndAlso FrmFilterRptChecksRapproches.CheckBox3.Checked = False Then
            If FrmFilterRptChecksRapproches.CheckBox2.Checked = True Then
                If FrmFilterRptChecksRapproches.CheckBox1.Checked = False Then
                    ' The year range and the bank are both added, and the beneficiary is left
                    ' open.
                    Me.CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksRapproches.CmbCheckBook.Tag & "'" & " and statut in('Instance','Impayé')" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksRapproches.CmbYear.Text & "'" & " AND datecheckbook <= '31/12/" & FrmFilterRptChecksRapproches.CmbYear.Text & "'" & " and libbanc ='" & FrmFilterRptChecksRapproches.CmbBank.Text.Replace("'", "''") & "'"
                Else
                    If FrmFilterRptChecksRapproches.CheckBox1.Checked = True Then
                        Me.CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "statut in('Instance','Impayé')" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksRapproches.CmbYear.Text & "'" & " AND datecheckbook <= '31/12/" & FrmFilterRptChecksRapproches.CmbYear.Text & "'" & " and libbanc ='" & FrmFilterRptChecksRapproches.CmbBank.Text.Replace("'", "''") & "'"
                    End If
                End If
            Else
                If FrmFilterRptChecksRapproches.CheckBox1.Checked = False Then
                    ' This is the narrowest filter: every clause is present, in the order
                    ' checkbook, status, company, beneficiary, year range, bank.
                    Me.CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksRapproches.CmbCheckBook.Tag & "'" & " and statut in('Instance','Impayé')" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and beneficiaire ='" & FrmFilterRptChecksRapproches.CmbBenif.Text.Replace("'", "''") & "'" & " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksRapproches.CmbYear.Text & "'" & " AND datecheckbook <= '31/12/" & FrmFilterRptChecksRapproches.CmbYear.Text & "'" & " and libbanc ='" & FrmFilterRptChecksRapproches.CmbBank.Text.Replace("'", "''") & "'"
                Else
                    If FrmFilterRptChecksRapproches.CheckBox1.Checked = True Then
                        ' The same as the one above, but without idcheckbook, so it spans all
                        ' checkbooks of the company.
                        Me.CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "statut in('Instance','Impayé')" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and beneficiaire ='" & FrmFilterRptChecksRapproches.CmbBenif.Text.Replace("'", "''") & "'" & " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksRapproches.CmbYear.Text & "'" & " AND datecheckbook <= '31/12/" & FrmFilterRptChecksRapproches.CmbYear.Text & "'" & " and libbanc ='" & FrmFilterRptChecksRapproches.CmbBank.Text.Replace("'", "''") & "'"
                    End If
                End If
            End If

        End If

        'Ordre de tri 
        Me.CheckbookTrackingDataSet.QueryCheck.DefaultView.Sort = FrmFilterRptChecksRapproches.CmbSort.Tag & " " & FrmFilterRptChecksRapproches.CmbSortType.Tag

        ' The report reads the BindingSource, so it must point at the DefaultView. Pointing it at
        ' the table itself would drop the RowFilter and Sort set above. The Sort is CmbSort.Tag
        ' and CmbSortType.Tag joined by a space.
        ' Mono : changer la source d'un BindingSource efface le RowFilter de la vue ; le BindingSource le reporte.
        QueryCheckBindingSource.Filter = Me.CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter
        QueryCheckBindingSource.DataSource = Me.CheckbookTrackingDataSet.QueryCheck.DefaultView

        ' This lets the viewer show its parameter area for any parameter the report definition
        ' allows the user to be prompted for.
        ReportViewer1.ShowParameterPrompts = True

        ' In Percent mode the viewer uses its ZoomPercent value, rather than fitting the page
        ' width or the whole page.
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent

        ' Each name passed here must match a parameter declared in the report definition for
        ' SetParameters to accept it.
        Dim ReportParameterdate As New Microsoft.Reporting.WinForms.ReportParameter("Date_Time", str_date_print)
        Dim ReportParameterpage As New Microsoft.Reporting.WinForms.ReportParameter("Page_Number", "")

        ' This overwrites the shared ClassCon.str_company with the company label's text, as well
        ' as using it for the str_company parameter.
        ClassCon.str_company = FrmCheckbookTracking.LblCompany.Text
        Dim ReportParametercompany As New Microsoft.Reporting.WinForms.ReportParameter("str_company", ClassCon.str_company)

        Dim ReportParameteruser As New Microsoft.Reporting.WinForms.ReportParameter("str_user", str_user)

        Dim ReportParametercheckbook As New Microsoft.Reporting.WinForms.ReportParameter("str_checkbook", str_checkbook)
        Dim ReportParameterstatut As New Microsoft.Reporting.WinForms.ReportParameter("str_statut", str_statut)
        ' The logo path is the application's base directory joined with logo.jpg, so the image
        ' file must sit in that directory.
        Dim ReportParameterimg As New Microsoft.Reporting.WinForms.ReportParameter("str_img", System.AppDomain.CurrentDomain.BaseDirectory & "logo.jpg")


        ' str_img refers to a file outside the report, and the local report loads such images only
        ' when EnableExternalImages is true.
        ReportViewer1.LocalReport.EnableExternalImages = True

        ' All seven parameters are set in a single call, after the data is bound and before the
        ' render.
        ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {ReportParameterdate, ReportParameterpage, ReportParametercompany, ReportParameteruser, ReportParametercheckbook, ReportParameterstatut, ReportParameterimg})

        ' The report renders from the BindingSource, which now carries the filtered and sorted
        ' view.
        Me.ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' Only Escape is handled, and it closes the form; every other key passes through with no
    ''' effect here.
    ''' </summary>
    Private Sub FrmReportChecksRapproches_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()

        End Select
    End Sub

    ''' <summary>
    ''' One handler serves both Activated and Deactivate. Any exception from SaveMemory is caught
    ''' and ignored, so switching windows never raises an error from this call.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            SaveMemory()
        Catch ex As Exception
            'Do Nothing
        End Try

    End Sub
End Class
