' Loads the check table, narrows it with a DataView row filter built from the controls of the
' report filter form, and shows the result in a ReportViewer. The Load handler does all the work
' in a fixed order. It fills the table, builds French captions for the checkbook, status and
' period, and picks one of thirty-two filter strings from five checkboxes. It then sets the sort,
' binds the filtered view, passes eight report parameters and refreshes. Values are read from the
' default instances of the filter form and the main form, and the company name is written to
' ClassCon.str_company. Escape closes the form, and each activation or deactivation calls a
' memory-reduction routine.
Imports Microsoft.Reporting.WinForms

''' <summary>
''' Everything this form's report shows is decided in its Load handler, from controls on other forms
''' rather than from its own inputs.
''' </summary>
Public Class FrmReportChecksEcheancier


    ''' <summary>
    ''' The order is fixed: fill the table, build captions, filter and sort the view, bind it, then
    ''' set parameters and refresh. Opening the form again repeats every step, so changing the
    ''' filter form and reopening this one produces a new report.
    ''' </summary>
    Private Sub FrmReportChecksEcheancier_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fill reloads QueryCheck from the table adapter before any filter or sort is set, so the
        ' view configured below works on the rows this call loads.
        Me.QueryCheckTableAdapter.Fill(Me.CheckbookTrackingDataSet.QueryCheck)
        ' These variable names are local only; the report definition sees the string names given
        ' when each parameter is created further down.
        Dim RpDate_Time As ReportParameter
        Dim RpPage_Number As ReportParameter
        Dim RpCompany As ReportParameter
        Dim RpUser As ReportParameter
        Dim RpCheckbook As ReportParameter
        Dim RpStatut As ReportParameter
        Dim RpPeriode As ReportParameter
        Dim RpLogo As ReportParameter

        ' Caption for the Date_Time parameter. Both the long date and the short time follow the
        ' current culture, so at 14:05 it reads "Edité le : <long date> à 14:05".
        Dim str_Date_Time As String = ("Edité le : " + _
                                        Today.ToLongDateString() + " à " + _
                               TimeOfDay.ToShortTimeString())


        ' The user name is taken from a label on the default instance of FrmCheckbookTracking, so
        ' that form must already hold the name for the report header to show it.
        Dim str_USER As String = FrmCheckbookTracking.LblUsername.Text
        Dim str_Checkbook As String
        ' Cleared here and always set below: the caption branches cover all four combinations of
        ' CheckBox4 and CheckBox5, and each one assigns str_Checkbook before it reaches its report
        ' parameter.
        str_Checkbook = Nothing
        Dim str_Statut As String
        str_Statut = Nothing
        Dim str_PERIODE As String
        str_PERIODE = Nothing

        ' The period caption uses the same DTP1 date that every filter string below uses as the
        ' lower bound on echdate, so the header and the listed rows agree.
        str_PERIODE = "À partir de " + FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString
        ' Checkbook caption. With CheckBox1 checked, no single checkbook is named. CheckBox4
        ' unchecked then adds the CmbYear year and CheckBox5 unchecked adds the CmbBank bank. This
        ' mirrors the datecheckbook and libbanc clauses that the filter adds below.
        If FrmFilterRptChecksEcheancier.CheckBox4.Checked = True And FrmFilterRptChecksEcheancier.CheckBox5.Checked = True Then
            If FrmFilterRptChecksEcheancier.CheckBox1.Checked = False Then
                ' A single checkbook is shown as its Tag then its text; a Tag of 12 with text ABC
                ' gives "12 - ABC". The same Tag is the value the filter matches against
                ' idcheckbook.
                str_Checkbook = FrmFilterRptChecksEcheancier.CmbCheckBook.Tag & " - " & FrmFilterRptChecksEcheancier.CmbCheckBook.Text
            Else
                str_Checkbook = "Tous les chéquiers"
            End If
        ElseIf FrmFilterRptChecksEcheancier.CheckBox4.Checked = False And FrmFilterRptChecksEcheancier.CheckBox5.Checked = True Then
            If FrmFilterRptChecksEcheancier.CheckBox1.Checked = False Then
                str_Checkbook = FrmFilterRptChecksEcheancier.CmbCheckBook.Tag & " - " & FrmFilterRptChecksEcheancier.CmbCheckBook.Text
            Else
                ' Year-only case, e.g. CmbYear 2020 gives "Tous les chéquiers en 2020", matching
                ' the datecheckbook range added to the filter in the same case.
                str_Checkbook = "Tous les chéquiers en " + FrmFilterRptChecksEcheancier.CmbYear.Text
            End If

        ElseIf FrmFilterRptChecksEcheancier.CheckBox4.Checked = True And FrmFilterRptChecksEcheancier.CheckBox5.Checked = False Then
            If FrmFilterRptChecksEcheancier.CheckBox1.Checked = False Then
                str_Checkbook = FrmFilterRptChecksEcheancier.CmbCheckBook.Tag & " - " & FrmFilterRptChecksEcheancier.CmbCheckBook.Text
            Else
                ' Bank-only case: the caption names the CmbBank text, the same text the filter
                ' compares with libbanc.
                str_Checkbook = "Tous les chéquiers de la banque " + FrmFilterRptChecksEcheancier.CmbBank.Text
            End If
        ElseIf FrmFilterRptChecksEcheancier.CheckBox4.Checked = False And FrmFilterRptChecksEcheancier.CheckBox5.Checked = False Then

            If FrmFilterRptChecksEcheancier.CheckBox1.Checked = False Then
                str_Checkbook = FrmFilterRptChecksEcheancier.CmbCheckBook.Tag & " - " & FrmFilterRptChecksEcheancier.CmbCheckBook.Text
            Else
                ' Both restrictions apply when CheckBox4 and CheckBox5 are unchecked; bank X and
                ' year 2020 give "Tous les chéquiers de la banque X en 2020".
                str_Checkbook = "Tous les chéquiers de la banque " + FrmFilterRptChecksEcheancier.CmbBank.Text + " en " + FrmFilterRptChecksEcheancier.CmbYear.Text
            End If
        End If

        ' CheckBox2 checked means no status restriction, matching the filter strings below that
        ' leave out the statut clause.
        If FrmFilterRptChecksEcheancier.CheckBox2.Checked = False Then
            str_Statut = FrmFilterRptChecksEcheancier.CmbStatut.Text
        Else
            str_Statut = "Tous les statuts"
        End If


        ' Filter selection. CheckBox4 and CheckBox5 decide whether the year and bank clauses are
        ' added. CheckBox3 decides whether the beneficiaire clause is left out, and CheckBox1 and
        ' CheckBox2 whether idcheckbook and statut are left out. Every string keeps echdate >=
        ' DTP1 and cod_soc equal to the company label's Tag. Each four-way split is exhaustive, so
        ' RowFilter is always replaced on load.
        If FrmFilterRptChecksEcheancier.CheckBox4.Checked And FrmFilterRptChecksEcheancier.CheckBox5.Checked Then
            ' CheckBox3 checked omits the beneficiary clause; the Else block repeats the same four
            ' cases with beneficiaire equal to the CmbBenif text appended.
            If FrmFilterRptChecksEcheancier.CheckBox3.Checked Then


                ' CheckBox1 unchecked keeps the idcheckbook clause; CheckBox2 checked drops the
                ' statut clause.
                If FrmFilterRptChecksEcheancier.CheckBox1.Checked = False And FrmFilterRptChecksEcheancier.CheckBox2.Checked = True Then
                    ' Traced with CmbCheckBook.Tag 12, DTP1 showing 01/03/2020 and company Tag 1,
                    ' this produces: idcheckbook='12' and echdate >='01/03/2020' and cod_soc ='1'.
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksEcheancier.CmbCheckBook.Tag & "'" & " and echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"


                ElseIf FrmFilterRptChecksEcheancier.CheckBox1.Checked = True And FrmFilterRptChecksEcheancier.CheckBox2.Checked = True Then
                    ' Both CheckBox1 and CheckBox2 checked leave only the echdate and cod_soc
                    ' clauses, the widest filter in this group.
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"

                ElseIf FrmFilterRptChecksEcheancier.CheckBox1.Checked = False And FrmFilterRptChecksEcheancier.CheckBox2.Checked = False Then
                    ' Text taken from combo boxes has each apostrophe doubled before being quoted.
                    ' A status text A'B becomes statut='A''B' and stays a single literal in the
                    ' DataView expression.
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksEcheancier.CmbCheckBook.Tag & "'" & " and statut='" & FrmFilterRptChecksEcheancier.CmbStatut.Text.Replace("'", "''") & "'" & " and echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"
                ElseIf FrmFilterRptChecksEcheancier.CheckBox1.Checked = True And FrmFilterRptChecksEcheancier.CheckBox2.Checked = False Then
                    ' CheckBox1 checked with CheckBox2 unchecked: any checkbook, one status.
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "statut='" & FrmFilterRptChecksEcheancier.CmbStatut.Text.Replace("'", "''") & "'" & " and echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"
                End If

            Else

                ' Same four CheckBox1/CheckBox2 cases as above, each ending with beneficiaire
                ' equal to the CmbBenif text.
                If FrmFilterRptChecksEcheancier.CheckBox1.Checked = False And FrmFilterRptChecksEcheancier.CheckBox2.Checked = True Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksEcheancier.CmbCheckBook.Tag & "'" & " and echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and beneficiaire ='" & FrmFilterRptChecksEcheancier.CmbBenif.Text.Replace("'", "''") & "'"


                ElseIf FrmFilterRptChecksEcheancier.CheckBox1.Checked = True And FrmFilterRptChecksEcheancier.CheckBox2.Checked = True Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and beneficiaire ='" & FrmFilterRptChecksEcheancier.CmbBenif.Text.Replace("'", "''") & "'"


                ElseIf FrmFilterRptChecksEcheancier.CheckBox1.Checked = False And FrmFilterRptChecksEcheancier.CheckBox2.Checked = False Then
                    ' Every optional clause except year and bank is present here: one checkbook,
                    ' one status and one beneficiary.
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksEcheancier.CmbCheckBook.Tag & "'" & " and statut='" & FrmFilterRptChecksEcheancier.CmbStatut.Text.Replace("'", "''") & "'" & " and echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and beneficiaire ='" & FrmFilterRptChecksEcheancier.CmbBenif.Text.Replace("'", "''") & "'"

                ElseIf FrmFilterRptChecksEcheancier.CheckBox1.Checked = True And FrmFilterRptChecksEcheancier.CheckBox2.Checked = False Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "statut='" & FrmFilterRptChecksEcheancier.CmbStatut.Text.Replace("'", "''") & "'" & " and echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and beneficiaire ='" & FrmFilterRptChecksEcheancier.CmbBenif.Text.Replace("'", "''") & "'"


                End If


            End If
        ElseIf FrmFilterRptChecksEcheancier.CheckBox4.Checked = False And FrmFilterRptChecksEcheancier.CheckBox5.Checked = True Then
            ' Year group: CheckBox4 unchecked with CheckBox5 checked. Each string here gains a
            ' datecheckbook range covering the whole CmbYear year.
            If FrmFilterRptChecksEcheancier.CheckBox3.Checked Then


                If FrmFilterRptChecksEcheancier.CheckBox1.Checked = False And FrmFilterRptChecksEcheancier.CheckBox2.Checked = True Then
                    ' With CmbYear at 2020, the appended range reads datecheckbook >= '
                    ' 01/01/2020' AND datecheckbook <= '31/12/2020'. Both bounds are written day
                    ' first as quoted strings.
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksEcheancier.CmbCheckBook.Tag & "'" & " and echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'" & " AND datecheckbook <= '31/12/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'"
                ElseIf FrmFilterRptChecksEcheancier.CheckBox1.Checked = True And FrmFilterRptChecksEcheancier.CheckBox2.Checked = True Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'" & " AND datecheckbook <= '31/12/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'"
                ElseIf FrmFilterRptChecksEcheancier.CheckBox1.Checked = False And FrmFilterRptChecksEcheancier.CheckBox2.Checked = False Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksEcheancier.CmbCheckBook.Tag & "'" & " and statut='" & FrmFilterRptChecksEcheancier.CmbStatut.Text.Replace("'", "''") & "'" & " and echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'" & " AND datecheckbook <= '31/12/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'"
                ElseIf FrmFilterRptChecksEcheancier.CheckBox1.Checked = True And FrmFilterRptChecksEcheancier.CheckBox2.Checked = False Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "statut='" & FrmFilterRptChecksEcheancier.CmbStatut.Text.Replace("'", "''") & "'" & " and echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'" & " AND datecheckbook <= '31/12/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'"
                End If


            Else


                ' Year group without CheckBox3: the beneficiaire clause sits between cod_soc and
                ' the datecheckbook range.
                If FrmFilterRptChecksEcheancier.CheckBox1.Checked = False And FrmFilterRptChecksEcheancier.CheckBox2.Checked = True Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksEcheancier.CmbCheckBook.Tag & "'" & " and echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and beneficiaire ='" & FrmFilterRptChecksEcheancier.CmbBenif.Text.Replace("'", "''") & "'" & " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'" & " AND datecheckbook <= '31/12/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'"
                ElseIf FrmFilterRptChecksEcheancier.CheckBox1.Checked = True And FrmFilterRptChecksEcheancier.CheckBox2.Checked = True Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and beneficiaire ='" & FrmFilterRptChecksEcheancier.CmbBenif.Text.Replace("'", "''") & "'" & " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'" & " AND datecheckbook <= '31/12/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'"
                ElseIf FrmFilterRptChecksEcheancier.CheckBox1.Checked = False And FrmFilterRptChecksEcheancier.CheckBox2.Checked = False Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksEcheancier.CmbCheckBook.Tag & "'" & " and statut='" & FrmFilterRptChecksEcheancier.CmbStatut.Text.Replace("'", "''") & "'" & " and echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and beneficiaire ='" & FrmFilterRptChecksEcheancier.CmbBenif.Text.Replace("'", "''") & "'" & " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'" & " AND datecheckbook <= '31/12/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'"
                ElseIf FrmFilterRptChecksEcheancier.CheckBox1.Checked = True And FrmFilterRptChecksEcheancier.CheckBox2.Checked = False Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "statut='" & FrmFilterRptChecksEcheancier.CmbStatut.Text.Replace("'", "''") & "'" & " and echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and beneficiaire ='" & FrmFilterRptChecksEcheancier.CmbBenif.Text.Replace("'", "''") & "'" & " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'" & " AND datecheckbook <= '31/12/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'"
                End If


            End If
        Else
            ' The remaining two combinations, both with CheckBox5 unchecked, add libbanc equal to
            ' the CmbBank text. CheckBox4 then decides whether the year range is added too.
            If FrmFilterRptChecksEcheancier.CheckBox4.Checked = True And FrmFilterRptChecksEcheancier.CheckBox5.Checked = False Then
                If FrmFilterRptChecksEcheancier.CheckBox3.Checked Then


                    If FrmFilterRptChecksEcheancier.CheckBox1.Checked = False And FrmFilterRptChecksEcheancier.CheckBox2.Checked = True Then
                        ' Banks are matched on the displayed CmbBank text rather than a Tag, with
                        ' apostrophes doubled like the other text fields.
                        CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksEcheancier.CmbCheckBook.Tag & "'" & " and echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and libbanc ='" & FrmFilterRptChecksEcheancier.CmbBank.Text.Replace("'", "''") & "'"
                    ElseIf FrmFilterRptChecksEcheancier.CheckBox1.Checked = True And FrmFilterRptChecksEcheancier.CheckBox2.Checked = True Then
                        CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and libbanc ='" & FrmFilterRptChecksEcheancier.CmbBank.Text.Replace("'", "''") & "'"
                    ElseIf FrmFilterRptChecksEcheancier.CheckBox1.Checked = False And FrmFilterRptChecksEcheancier.CheckBox2.Checked = False Then
                        CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksEcheancier.CmbCheckBook.Tag & "'" & " and statut='" & FrmFilterRptChecksEcheancier.CmbStatut.Text.Replace("'", "''") & "'" & " and echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and libbanc ='" & FrmFilterRptChecksEcheancier.CmbBank.Text.Replace("'", "''") & "'"
                    ElseIf FrmFilterRptChecksEcheancier.CheckBox1.Checked = True And FrmFilterRptChecksEcheancier.CheckBox2.Checked = False Then
                        CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "statut='" & FrmFilterRptChecksEcheancier.CmbStatut.Text.Replace("'", "''") & "'" & " and echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and libbanc ='" & FrmFilterRptChecksEcheancier.CmbBank.Text.Replace("'", "''") & "'"
                    End If

                Else


                    ' Bank group without CheckBox3: beneficiaire comes before libbanc in each
                    ' string.
                    If FrmFilterRptChecksEcheancier.CheckBox1.Checked = False And FrmFilterRptChecksEcheancier.CheckBox2.Checked = True Then
                        CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksEcheancier.CmbCheckBook.Tag & "'" & " and echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and beneficiaire ='" & FrmFilterRptChecksEcheancier.CmbBenif.Text.Replace("'", "''") & "'" & " and libbanc ='" & FrmFilterRptChecksEcheancier.CmbBank.Text.Replace("'", "''") & "'"
                    ElseIf FrmFilterRptChecksEcheancier.CheckBox1.Checked = True And FrmFilterRptChecksEcheancier.CheckBox2.Checked = True Then
                        CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and beneficiaire ='" & FrmFilterRptChecksEcheancier.CmbBenif.Text.Replace("'", "''") & "'" & " and libbanc ='" & FrmFilterRptChecksEcheancier.CmbBank.Text.Replace("'", "''") & "'"
                    ElseIf FrmFilterRptChecksEcheancier.CheckBox1.Checked = False And FrmFilterRptChecksEcheancier.CheckBox2.Checked = False Then
                        CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksEcheancier.CmbCheckBook.Tag & "'" & " and statut='" & FrmFilterRptChecksEcheancier.CmbStatut.Text.Replace("'", "''") & "'" & " and echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and beneficiaire ='" & FrmFilterRptChecksEcheancier.CmbBenif.Text.Replace("'", "''") & "'" & " and libbanc ='" & FrmFilterRptChecksEcheancier.CmbBank.Text.Replace("'", "''") & "'"

                    ElseIf FrmFilterRptChecksEcheancier.CheckBox1.Checked = True And FrmFilterRptChecksEcheancier.CheckBox2.Checked = False Then
                        CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "statut='" & FrmFilterRptChecksEcheancier.CmbStatut.Text.Replace("'", "''") & "'" & " and echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and beneficiaire ='" & FrmFilterRptChecksEcheancier.CmbBenif.Text.Replace("'", "''") & "'" & " and libbanc ='" & FrmFilterRptChecksEcheancier.CmbBank.Text.Replace("'", "''") & "'"


                    End If


                End If
            ElseIf FrmFilterRptChecksEcheancier.CheckBox4.Checked = False And FrmFilterRptChecksEcheancier.CheckBox5.Checked = False Then

                ' Most restrictive group: both the year range and the bank clause are appended, in
                ' that order, after the optional beneficiary clause.
                If FrmFilterRptChecksEcheancier.CheckBox3.Checked Then


                    If FrmFilterRptChecksEcheancier.CheckBox1.Checked = False And FrmFilterRptChecksEcheancier.CheckBox2.Checked = True Then
                        CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksEcheancier.CmbCheckBook.Tag & "'" & " and echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'" & " AND datecheckbook <= '31/12/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'" & " and libbanc ='" & FrmFilterRptChecksEcheancier.CmbBank.Text.Replace("'", "''") & "'"
                    ElseIf FrmFilterRptChecksEcheancier.CheckBox1.Checked = True And FrmFilterRptChecksEcheancier.CheckBox2.Checked = True Then
                        CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'" & " AND datecheckbook <= '31/12/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'" & " and libbanc ='" & FrmFilterRptChecksEcheancier.CmbBank.Text.Replace("'", "''") & "'"
                    ElseIf FrmFilterRptChecksEcheancier.CheckBox1.Checked = False And FrmFilterRptChecksEcheancier.CheckBox2.Checked = False Then
                        CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksEcheancier.CmbCheckBook.Tag & "'" & " and statut='" & FrmFilterRptChecksEcheancier.CmbStatut.Text.Replace("'", "''") & "'" & " and echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'" & " AND datecheckbook <= '31/12/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'" & " and libbanc ='" & FrmFilterRptChecksEcheancier.CmbBank.Text.Replace("'", "''") & "'"
                    ElseIf FrmFilterRptChecksEcheancier.CheckBox1.Checked = True And FrmFilterRptChecksEcheancier.CheckBox2.Checked = False Then
                        CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "statut='" & FrmFilterRptChecksEcheancier.CmbStatut.Text.Replace("'", "''") & "'" & " and echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'" & " AND datecheckbook <= '31/12/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'" & " and libbanc ='" & FrmFilterRptChecksEcheancier.CmbBank.Text.Replace("'", "''") & "'"

                    End If


                Else


                    If FrmFilterRptChecksEcheancier.CheckBox1.Checked = False And FrmFilterRptChecksEcheancier.CheckBox2.Checked = True Then
                        CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksEcheancier.CmbCheckBook.Tag & "'" & " and echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and beneficiaire ='" & FrmFilterRptChecksEcheancier.CmbBenif.Text.Replace("'", "''") & "'" & " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'" & " AND datecheckbook <= '31/12/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'" & " and libbanc ='" & FrmFilterRptChecksEcheancier.CmbBank.Text.Replace("'", "''") & "'"
                    ElseIf FrmFilterRptChecksEcheancier.CheckBox1.Checked = True And FrmFilterRptChecksEcheancier.CheckBox2.Checked = True Then
                        CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and beneficiaire ='" & FrmFilterRptChecksEcheancier.CmbBenif.Text.Replace("'", "''") & "'" & " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'" & " AND datecheckbook <= '31/12/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'" & " and libbanc ='" & FrmFilterRptChecksEcheancier.CmbBank.Text.Replace("'", "''") & "'"
                    ElseIf FrmFilterRptChecksEcheancier.CheckBox1.Checked = False And FrmFilterRptChecksEcheancier.CheckBox2.Checked = False Then
                        ' Longest form, with every clause present: idcheckbook, statut, echdate,
                        ' cod_soc, beneficiaire, the two datecheckbook bounds and libbanc, all
                        ' joined with and.
                        CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksEcheancier.CmbCheckBook.Tag & "'" & " and statut='" & FrmFilterRptChecksEcheancier.CmbStatut.Text.Replace("'", "''") & "'" & " and echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and beneficiaire ='" & FrmFilterRptChecksEcheancier.CmbBenif.Text.Replace("'", "''") & "'" & " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'" & " AND datecheckbook <= '31/12/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'" & " and libbanc ='" & FrmFilterRptChecksEcheancier.CmbBank.Text.Replace("'", "''") & "'"
                    ElseIf FrmFilterRptChecksEcheancier.CheckBox1.Checked = True And FrmFilterRptChecksEcheancier.CheckBox2.Checked = False Then
                        CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "statut='" & FrmFilterRptChecksEcheancier.CmbStatut.Text.Replace("'", "''") & "'" & " and echdate >='" & FrmFilterRptChecksEcheancier.DTP1.Value.ToShortDateString & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and beneficiaire ='" & FrmFilterRptChecksEcheancier.CmbBenif.Text.Replace("'", "''") & "'" & " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'" & " AND datecheckbook <= '31/12/" & FrmFilterRptChecksEcheancier.CmbYear.Text & "'" & " and libbanc ='" & FrmFilterRptChecksEcheancier.CmbBank.Text.Replace("'", "''") & "'"

                    End If
                End If
            End If
        End If
        ' Sort is built from two Tags, a column then a direction; if they held echdate and DESC,
        ' the view would sort as "echdate DESC". A column name the table does not have makes the
        ' DataView throw when Sort is set.
        CheckbookTrackingDataSet.QueryCheck.DefaultView.Sort = FrmFilterRptChecksEcheancier.CmbSort.Tag & " " & FrmFilterRptChecksEcheancier.CmbSortType.Tag
        ' The report reads from the BindingSource, so pointing it at DefaultView makes the report
        ' show only the rows left by RowFilter, in the order set by Sort. Bound to the table
        ' directly, the report would list every loaded row unfiltered.
        ' Mono : changer la source d'un BindingSource efface le RowFilter de la vue ; le BindingSource le reporte.
        QueryCheckBindingSource.Filter = CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter
        QueryCheckBindingSource.DataSource = CheckbookTrackingDataSet.QueryCheck.DefaultView
        ReportViewer1.ShowParameterPrompts = True
        ' Percent mode uses the viewer's ZoomPercent, which is not set here, so whatever value the
        ' viewer already has applies.
        ReportViewer1.ZoomMode = ZoomMode.Percent

        ' Each name passed to ReportParameter must match a parameter declared in the local report
        ' definition for SetParameters to accept it; every value here is a string.
        RpDate_Time = New ReportParameter("Date_Time", str_Date_Time)
        ' Page_Number is always sent as an empty string.
        RpPage_Number = New ReportParameter("Page_Number", "")
        ' The company name is stored in the shared ClassCon.str_company field before being passed
        ' on, so that field afterwards holds the company of the last report opened.
        ClassCon.str_company = FrmCheckbookTracking.LblCompany.Text
        RpCompany = New ReportParameter("str_company", ClassCon.str_company)
        RpUser = New ReportParameter("str_user", str_USER)
        RpCheckbook = New ReportParameter("str_checkbook", str_Checkbook)
        RpStatut = New ReportParameter("str_statut", str_Statut)
        RpPeriode = New ReportParameter("str_periode", str_PERIODE)
        ' The logo path is the application base directory followed by logo.jpg, so the image file
        ' is looked for beside the executable.
        RpLogo = New ReportParameter("str_img", AppDomain.CurrentDomain.BaseDirectory + "logo.jpg")

        ' External images must be enabled before rendering, or a report image that points outside
        ' the report, like the logo path above, is not displayed.
        ReportViewer1.LocalReport.EnableExternalImages = True

        ' All eight parameters are set in one call, after the data binding and before the refresh.
        ReportViewer1.LocalReport.SetParameters(New ReportParameter() {RpDate_Time, RpPage_Number, RpCompany, RpUser, RpCheckbook, RpStatut, RpPeriode, RpLogo})

        ' Renders the report from the bound, filtered view and the parameters above, so it has to
        ' come after both.
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Only Escape is handled; it closes the report form, and every other key is ignored here.
    ''' </summary>
    Private Sub FrmReportChecksEcheancier_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Runs on every activation and every deactivation of the form. Any exception from SaveMemory
    ''' is caught and discarded, so a failure there never interrupts switching windows.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            Call Reduce_RAM_Memory.SaveMemory()

        Catch ex As Exception

        End Try

    End Sub
End Class
