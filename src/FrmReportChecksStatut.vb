' Shows a printable report of cheques narrowed by the choices made on FrmFilterRptChecksStatut. On
' load, the QueryCheck table is filled. Five checkboxes on that filter form then decide which
' conditions are AND-ed into a RowFilter on the table's DefaultView, and every filter includes the
' company code from FrmCheckbookTracking.LblCompany.Tag. The same checkboxes choose the captions
' sent to the report as parameters, so filter and captions must be edited together. Both other
' forms are read through their default instances, so they must already hold the user's selections
' when this form opens.
Imports Microsoft.Reporting.WinForms

Public Class FrmReportChecksStatut

    ''' <summary>
    ''' Runs once when the form opens and does all the work in order: fill, captions, filter, sort,
    ''' rebind, report parameters, refresh. A checked box means "all" for its criterion and drops
    ''' that condition: CheckBox1 drops the checkbook, CheckBox2 the status, CheckBox3 the
    ''' beneficiary, CheckBox4 the year and CheckBox5 the bank. With all five checked, only the
    ''' company condition remains.
    ''' </summary>
    Private Sub FrmReportChecksStatut_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Loads the rows into the in-memory table before any filter is set; the RowFilter and Sort
        ' below work only on these rows and nothing later in this method queries the database
        ' again.
        Me.QueryCheckTableAdapter.Fill(Me.CheckbookTrackingDataSet.QueryCheck)

        'Print Date
        Dim Date_Time As String = "Edité le : " & Today.ToLongDateString & " à " & TimeOfDay.ToShortTimeString

        'Show all parameters

        Dim str_checkbook As String = Nothing
        ' Both captions start as Nothing, and every path through the two If blocks below assigns
        ' them, because each block covers every true/false combination of its checkboxes.
        Dim str_statut As String = Nothing
        ' The report's user caption is copied from the main form's username label as it reads at
        ' the moment this form loads.
        Dim str_user As String = FrmCheckbookTracking.LblUsername.Text
        'Checkbook
        If FrmFilterRptChecksStatut.CheckBox4.Checked = True AndAlso _
            FrmFilterRptChecksStatut.CheckBox5.Checked = True Then
            ' Checkbook caption. When one checkbook is chosen (CheckBox1 unchecked), the caption
            ' is its Tag and text joined by " - " in all four year/bank branches, so year and bank
            ' appear in the caption only when all checkbooks are included.
            If FrmFilterRptChecksStatut.CheckBox1.Checked = False Then
                ' A Tag of 12 and a text of Main account give the caption "12 - Main account"; the
                ' Tag object is turned into text by the & operator.
                str_checkbook = FrmFilterRptChecksStatut.CmbCheckBook.Tag & " - " & FrmFilterRptChecksStatut.CmbCheckBook.Text
            Else
                ' Year and bank are both unrestricted here, so the caption names no restriction at
                ' all.
                str_checkbook = "Tous les chéquiers"
            End If
        ElseIf FrmFilterRptChecksStatut.CheckBox4.Checked = False AndAlso _
            FrmFilterRptChecksStatut.CheckBox5.Checked = True Then
            If FrmFilterRptChecksStatut.CheckBox1.Checked = False Then
                str_checkbook = FrmFilterRptChecksStatut.CmbCheckBook.Tag & " - " & FrmFilterRptChecksStatut.CmbCheckBook.Text
            Else
                ' CheckBox4 unchecked means one year applies, so the caption appends CmbYear's
                ' text.
                str_checkbook = "Tous les chéquiers en " & FrmFilterRptChecksStatut.CmbYear.Text
            End If
        ElseIf FrmFilterRptChecksStatut.CheckBox4.Checked = True AndAlso _
            FrmFilterRptChecksStatut.CheckBox5.Checked = False Then
            If FrmFilterRptChecksStatut.CheckBox1.Checked = False Then
                str_checkbook = FrmFilterRptChecksStatut.CmbCheckBook.Tag & " - " & FrmFilterRptChecksStatut.CmbCheckBook.Text
            Else
                ' CheckBox5 unchecked means one bank applies, so the caption appends CmbBank's
                ' text.
                str_checkbook = "Tous les chéquiers de la banque " & FrmFilterRptChecksStatut.CmbBank.Text
            End If
        ElseIf FrmFilterRptChecksStatut.CheckBox4.Checked = False AndAlso _
            FrmFilterRptChecksStatut.CheckBox5.Checked = False Then
            ' Both year and bank are restricted in this last branch of the caption block.
            If FrmFilterRptChecksStatut.CheckBox1.Checked = False Then
                str_checkbook = FrmFilterRptChecksStatut.CmbCheckBook.Tag & " - " & FrmFilterRptChecksStatut.CmbCheckBook.Text
            Else
                ' The bank is named first and the year second, matching the wording pattern of the
                ' two branches above.
                str_checkbook = "Tous les chéquiers de la banque " & FrmFilterRptChecksStatut.CmbBank.Text & " en " & FrmFilterRptChecksStatut.CmbYear.Text
            End If
        End If
        'Statut
        If FrmFilterRptChecksStatut.CheckBox2.Checked = False Then
            ' Status caption: the chosen status text when CheckBox2 is unchecked, otherwise the
            ' "all statuses" wording; it mirrors the statut condition added to the filter below.
            str_statut = FrmFilterRptChecksStatut.CmbStatut.Text
        Else
            str_statut = "Tous les statuts"
        End If
        'Checkbook, Bank
        If FrmFilterRptChecksStatut.CheckBox4.Checked = True AndAlso _
            FrmFilterRptChecksStatut.CheckBox5.Checked = True Then
            ' Filter for the branch with no year and no bank restriction. Inside each of the four
            ' year/bank branches, CheckBox3 splits on beneficiary, and then four
            ' CheckBox1/CheckBox2 cases supply the checkbook and status parts. That makes 32
            ' explicit filter strings, so a new criterion has to be added to each of them.
            If FrmFilterRptChecksStatut.CheckBox3.Checked = True Then
                ' The four tests cover every true/false pair of CheckBox1 and CheckBox2, so
                ' exactly one assignment runs in each group.
                If FrmFilterRptChecksStatut.CheckBox1.Checked = False AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = True Then
                    ' One checkbook, any status: matches the checkbook id held in CmbCheckBook.Tag
                    ' and the company code, both written as quoted string literals in DataView
                    ' expression syntax.
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & _
                    FrmFilterRptChecksStatut.CmbCheckBook.Tag & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"
                ElseIf FrmFilterRptChecksStatut.CheckBox1.Checked = True AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = True Then
                    ' Everything set to "all": only the company condition is left, so every cheque
                    ' of the current company is shown.
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = _
                    "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"
                ElseIf FrmFilterRptChecksStatut.CheckBox1.Checked = False AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = False Then
                    ' The status text has each single quote doubled so it stays one literal inside
                    ' the expression; a status written d'origine becomes 'd''origine'.
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & _
                    FrmFilterRptChecksStatut.CmbCheckBook.Tag & "'" & " and statut='" & FrmFilterRptChecksStatut.CmbStatut.Text.Replace("'", "''") & "'" & _
                    " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"
                ElseIf FrmFilterRptChecksStatut.CheckBox1.Checked = True AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = False Then
                    ' All checkbooks, one status: only the status and company conditions apply.
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = _
                    "statut='" & FrmFilterRptChecksStatut.CmbStatut.Text.Replace("'", "''") & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"
                End If
            Else
                ' CheckBox3 unchecked: the same four checkbook/status cases, each with an extra
                ' condition that the beneficiary equals CmbBenif's text exactly.
                If FrmFilterRptChecksStatut.CheckBox1.Checked = False AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = True Then
                    ' The beneficiary text gets the same quote doubling as the status, so names
                    ' containing an apostrophe still form a valid literal.
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & _
                    FrmFilterRptChecksStatut.CmbCheckBook.Tag & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                    " and beneficiaire ='" & FrmFilterRptChecksStatut.CmbBenif.Text.Replace("'", "''") & "'"
                ElseIf FrmFilterRptChecksStatut.CheckBox1.Checked = True AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = True Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                    " and beneficiaire ='" & FrmFilterRptChecksStatut.CmbBenif.Text.Replace("'", "''") & "'"
                ElseIf FrmFilterRptChecksStatut.CheckBox1.Checked = False AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = False Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & _
                    FrmFilterRptChecksStatut.CmbCheckBook.Tag & "'" & " and statut='" & FrmFilterRptChecksStatut.CmbStatut.Text.Replace("'", "''") & "'" & _
                    " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                    " and beneficiaire ='" & FrmFilterRptChecksStatut.CmbBenif.Text.Replace("'", "''") & "'"
                ElseIf FrmFilterRptChecksStatut.CheckBox1.Checked = True AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = False Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = _
                    "statut='" & FrmFilterRptChecksStatut.CmbStatut.Text.Replace("'", "''") & "'" & " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                    " and beneficiaire ='" & FrmFilterRptChecksStatut.CmbBenif.Text.Replace("'", "''") & "'"
                End If
            End If
        ElseIf FrmFilterRptChecksStatut.CheckBox4.Checked = False AndAlso _
            FrmFilterRptChecksStatut.CheckBox5.Checked = True Then
            ' Year restricted, bank not: each filter gains a pair of bounds on datecheckbook,
            ' built from CmbYear's text as day/month/year strings for the first and last day of
            ' that year.
            If FrmFilterRptChecksStatut.CheckBox3.Checked = True Then
                If FrmFilterRptChecksStatut.CheckBox1.Checked = False AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = True Then
                    ' Both bounds insert CmbYear.Text unchanged, so that combo has to hold a bare
                    ' year for the two literals to read as dates.
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksStatut.CmbCheckBook.Tag & "'" & _
                    " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                    " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksStatut.CmbYear.Text & "'" & _
                    " AND datecheckbook <= '31/12/" & FrmFilterRptChecksStatut.CmbYear.Text & "'"
                ElseIf FrmFilterRptChecksStatut.CheckBox1.Checked = True AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = True Then
                    ' Any checkbook, any status, any beneficiary: only the company and the date
                    ' bounds of the chosen year apply.
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                        " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksStatut.CmbYear.Text & "'" & _
                        " AND datecheckbook <= '31/12/" & FrmFilterRptChecksStatut.CmbYear.Text & "'"
                ElseIf FrmFilterRptChecksStatut.CheckBox1.Checked = False AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = False Then
                    ' One checkbook with one status, limited to the chosen year for the company.
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksStatut.CmbCheckBook.Tag & "'" & _
                    " and statut='" & FrmFilterRptChecksStatut.CmbStatut.Text.Replace("'", "''") & "'" & _
                    " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                    " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksStatut.CmbYear.Text & "'" & _
                    " AND datecheckbook <= '31/12/" & FrmFilterRptChecksStatut.CmbYear.Text & "'"
                ElseIf FrmFilterRptChecksStatut.CheckBox1.Checked = True AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = False Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "statut='" & FrmFilterRptChecksStatut.CmbStatut.Text.Replace("'", "''") & "'" & _
                    " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                        " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksStatut.CmbYear.Text & "'" & _
                        " AND datecheckbook <= '31/12/" & FrmFilterRptChecksStatut.CmbYear.Text & "'"
                End If
            Else
                ' Year plus beneficiary: the four checkbook/status cases again, each carrying both
                ' the beneficiary condition and the date bounds.
                If FrmFilterRptChecksStatut.CheckBox1.Checked = False AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = True Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksStatut.CmbCheckBook.Tag & "'" & _
                    " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                    " and beneficiaire ='" & FrmFilterRptChecksStatut.CmbBenif.Text.Replace("'", "''") & "'" & _
                    " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksStatut.CmbYear.Text & "'" & _
                    " AND datecheckbook <= '31/12/" & FrmFilterRptChecksStatut.CmbYear.Text & "'"
                ElseIf FrmFilterRptChecksStatut.CheckBox1.Checked = True AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = True Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                    " and beneficiaire ='" & FrmFilterRptChecksStatut.CmbBenif.Text.Replace("'", "''") & "'" & _
                    " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksStatut.CmbYear.Text & "'" & _
                    " AND datecheckbook <= '31/12/" & FrmFilterRptChecksStatut.CmbYear.Text & "'"
                ElseIf FrmFilterRptChecksStatut.CheckBox1.Checked = False AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = False Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksStatut.CmbCheckBook.Tag & "'" & _
                    " and statut='" & FrmFilterRptChecksStatut.CmbStatut.Text.Replace("'", "''") & "'" & _
                    " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                    " and beneficiaire ='" & FrmFilterRptChecksStatut.CmbBenif.Text.Replace("'", "''") & "'" & _
                    " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksStatut.CmbYear.Text & "'" & _
                    " AND datecheckbook <= '31/12/" & FrmFilterRptChecksStatut.CmbYear.Text & "'"
                ElseIf FrmFilterRptChecksStatut.CheckBox1.Checked = True AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = False Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "statut='" & FrmFilterRptChecksStatut.CmbStatut.Text.Replace("'", "''") & "'" & _
                    " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                    " and beneficiaire ='" & FrmFilterRptChecksStatut.CmbBenif.Text.Replace("'", "''") & "'" & _
                    " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksStatut.CmbYear.Text & "'" & _
                    " AND datecheckbook <= '31/12/" & FrmFilterRptChecksStatut.CmbYear.Text & "'"
                End If
            End If
        ElseIf FrmFilterRptChecksStatut.CheckBox4.Checked = True AndAlso _
            FrmFilterRptChecksStatut.CheckBox5.Checked = False Then
            ' Bank restricted, year not: each filter gains a libbanc condition on CmbBank's text,
            ' with single quotes doubled.
            If FrmFilterRptChecksStatut.CheckBox3.Checked = True Then
                If FrmFilterRptChecksStatut.CheckBox1.Checked = False AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = True Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksStatut.CmbCheckBook.Tag & "'" & _
                    " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                    " and libbanc ='" & FrmFilterRptChecksStatut.CmbBank.Text.Replace("'", "''") & "'"
                ElseIf FrmFilterRptChecksStatut.CheckBox1.Checked = True AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = True Then
                    ' Any checkbook, any status, any beneficiary: all cheques of the chosen bank
                    ' for the company.
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                    " and libbanc ='" & FrmFilterRptChecksStatut.CmbBank.Text.Replace("'", "''") & "'"
                ElseIf FrmFilterRptChecksStatut.CheckBox1.Checked = False AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = False Then
                    ' One checkbook and one status, further limited to the chosen bank.
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksStatut.CmbCheckBook.Tag & "'" & _
                    " and statut='" & FrmFilterRptChecksStatut.CmbStatut.Text.Replace("'", "''") & "'" & _
                    " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                    " and libbanc ='" & FrmFilterRptChecksStatut.CmbBank.Text.Replace("'", "''") & "'"
                ElseIf FrmFilterRptChecksStatut.CheckBox1.Checked = True AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = False Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "statut='" & FrmFilterRptChecksStatut.CmbStatut.Text.Replace("'", "''") & "'" & _
                    " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                    " and libbanc ='" & FrmFilterRptChecksStatut.CmbBank.Text.Replace("'", "''") & "'"
                End If
            Else
                ' Bank plus beneficiary: both conditions are added to each of the four
                ' checkbook/status cases.
                If FrmFilterRptChecksStatut.CheckBox1.Checked = False AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = True Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksStatut.CmbCheckBook.Tag & "'" & _
                    " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                    " and beneficiaire ='" & FrmFilterRptChecksStatut.CmbBenif.Text.Replace("'", "''") & "'" & _
                    " and libbanc ='" & FrmFilterRptChecksStatut.CmbBank.Text.Replace("'", "''") & "'"
                ElseIf FrmFilterRptChecksStatut.CheckBox1.Checked = True AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = True Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                    " and beneficiaire ='" & FrmFilterRptChecksStatut.CmbBenif.Text.Replace("'", "''") & "'" & _
                    " and libbanc ='" & FrmFilterRptChecksStatut.CmbBank.Text.Replace("'", "''") & "'"
                ElseIf FrmFilterRptChecksStatut.CheckBox1.Checked = False AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = False Then
                    ' Checkbook, status, company, beneficiary and bank together; only the year is
                    ' left open.
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksStatut.CmbCheckBook.Tag & "'" & _
                    " and statut='" & FrmFilterRptChecksStatut.CmbStatut.Text.Replace("'", "''") & "'" & _
                    " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                    " and beneficiaire ='" & FrmFilterRptChecksStatut.CmbBenif.Text.Replace("'", "''") & "'" & _
                    " and libbanc ='" & FrmFilterRptChecksStatut.CmbBank.Text.Replace("'", "''") & "'"
                ElseIf FrmFilterRptChecksStatut.CheckBox1.Checked = True AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = False Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "statut='" & FrmFilterRptChecksStatut.CmbStatut.Text.Replace("'", "''") & "'" & _
                    " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                    " and beneficiaire ='" & FrmFilterRptChecksStatut.CmbBenif.Text.Replace("'", "''") & "'" & _
                    " and libbanc ='" & FrmFilterRptChecksStatut.CmbBank.Text.Replace("'", "''") & "'"
                End If
            End If
        ElseIf FrmFilterRptChecksStatut.CheckBox4.Checked = False AndAlso _
            FrmFilterRptChecksStatut.CheckBox5.Checked = False Then
            ' Year and bank both restricted: the date bounds and libbanc are added together, so a
            ' cheque must satisfy both to appear.
            If FrmFilterRptChecksStatut.CheckBox3.Checked = True Then
                If FrmFilterRptChecksStatut.CheckBox1.Checked = False AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = True Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksStatut.CmbCheckBook.Tag & "'" & _
                    " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                    " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksStatut.CmbYear.Text & "'" & _
                    " AND datecheckbook <= '31/12/" & FrmFilterRptChecksStatut.CmbYear.Text & "'" & _
                    " and libbanc ='" & FrmFilterRptChecksStatut.CmbBank.Text.Replace("'", "''") & "'"
                ElseIf FrmFilterRptChecksStatut.CheckBox1.Checked = True AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = True Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                        " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksStatut.CmbYear.Text & "'" & _
                    " AND datecheckbook <= '31/12/" & FrmFilterRptChecksStatut.CmbYear.Text & "'" & _
                    " and libbanc ='" & FrmFilterRptChecksStatut.CmbBank.Text.Replace("'", "''") & "'"
                ElseIf FrmFilterRptChecksStatut.CheckBox1.Checked = False AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = False Then
                    ' One checkbook, one status, the chosen year and the chosen bank, for the
                    ' company.
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksStatut.CmbCheckBook.Tag & "'" & _
                    " and statut='" & FrmFilterRptChecksStatut.CmbStatut.Text.Replace("'", "''") & "'" & _
                    " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                    " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksStatut.CmbYear.Text & "'" & _
                    " AND datecheckbook <= '31/12/" & FrmFilterRptChecksStatut.CmbYear.Text & "'" & _
                    " and libbanc ='" & FrmFilterRptChecksStatut.CmbBank.Text.Replace("'", "''") & "'"
                ElseIf FrmFilterRptChecksStatut.CheckBox1.Checked = True AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = False Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "statut='" & FrmFilterRptChecksStatut.CmbStatut.Text.Replace("'", "''") & "'" & _
                    " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                        " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksStatut.CmbYear.Text & "'" & _
                        " AND datecheckbook <= '31/12/" & FrmFilterRptChecksStatut.CmbYear.Text & "'" & _
                    " and libbanc ='" & FrmFilterRptChecksStatut.CmbBank.Text.Replace("'", "''") & "'"
                End If
            Else
                ' The most restrictive group: CheckBox3, CheckBox4 and CheckBox5 are all
                ' unchecked, so beneficiary, year bounds and bank all join the filter.
                If FrmFilterRptChecksStatut.CheckBox1.Checked = False AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = True Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksStatut.CmbCheckBook.Tag & "'" & _
                    " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                    " and beneficiaire ='" & FrmFilterRptChecksStatut.CmbBenif.Text.Replace("'", "''") & "'" & _
                    " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksStatut.CmbYear.Text & "'" & _
                    " AND datecheckbook <= '31/12/" & FrmFilterRptChecksStatut.CmbYear.Text & "'" & _
                    " and libbanc ='" & FrmFilterRptChecksStatut.CmbBank.Text.Replace("'", "''") & "'"
                ElseIf FrmFilterRptChecksStatut.CheckBox1.Checked = True AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = True Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                    " and beneficiaire ='" & FrmFilterRptChecksStatut.CmbBenif.Text.Replace("'", "''") & "'" & _
                        " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksStatut.CmbYear.Text & "'" & _
                        " AND datecheckbook <= '31/12/" & FrmFilterRptChecksStatut.CmbYear.Text & "'" & _
                    " and libbanc ='" & FrmFilterRptChecksStatut.CmbBank.Text.Replace("'", "''") & "'"
                ElseIf FrmFilterRptChecksStatut.CheckBox1.Checked = False AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = False Then
                    ' With all five boxes unchecked, this filter combines all six conditions:
                    ' checkbook, status, company, beneficiary, year bounds and bank.
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "idcheckbook='" & FrmFilterRptChecksStatut.CmbCheckBook.Tag & "'" & _
                    " and statut='" & FrmFilterRptChecksStatut.CmbStatut.Text.Replace("'", "''") & "'" & _
                    " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                    " and beneficiaire ='" & FrmFilterRptChecksStatut.CmbBenif.Text.Replace("'", "''") & "'" & _
                        " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksStatut.CmbYear.Text & "'" & _
                        " AND datecheckbook <= '31/12/" & FrmFilterRptChecksStatut.CmbYear.Text & "'" & _
                    " and libbanc ='" & FrmFilterRptChecksStatut.CmbBank.Text.Replace("'", "''") & "'"
                ElseIf FrmFilterRptChecksStatut.CheckBox1.Checked = True AndAlso _
                    FrmFilterRptChecksStatut.CheckBox2.Checked = False Then
                    CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter = "statut='" & FrmFilterRptChecksStatut.CmbStatut.Text.Replace("'", "''") & "'" & _
                    " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & _
                    " and beneficiaire ='" & FrmFilterRptChecksStatut.CmbBenif.Text.Replace("'", "''") & "'" & _
                        " and datecheckbook >= '" & " 01/01/" & FrmFilterRptChecksStatut.CmbYear.Text & "'" & _
                        " AND datecheckbook <= '31/12/" & FrmFilterRptChecksStatut.CmbYear.Text & "'" & _
                    " and libbanc ='" & FrmFilterRptChecksStatut.CmbBank.Text.Replace("'", "''") & "'"
                End If
            End If
        End If

        ' DataView.Sort takes a column name followed by ASC or DESC, so CmbSort.Tag has to name a
        ' QueryCheck column and CmbSortType.Tag a direction, joined by a space; the sort applies
        ' together with the filter set above.
        CheckbookTrackingDataSet.QueryCheck.DefaultView.Sort = _
            FrmFilterRptChecksStatut.CmbSort.Tag & " " & FrmFilterRptChecksStatut.CmbSortType.Tag

        ' The report data source CheckbookTrackingDataSet_QueryCheck points at this binding
        ' source. Switching it to the DefaultView is what makes the report see the filtered and
        ' sorted rows rather than the raw table.
        ' Mono : changer la source d'un BindingSource efface le RowFilter de la vue ; le BindingSource le reporte.
        Me.QueryCheckBindingSource.Filter = Me.CheckbookTrackingDataSet.QueryCheck.DefaultView.RowFilter
        Me.QueryCheckBindingSource.DataSource = Me.CheckbookTrackingDataSet.QueryCheck.DefaultView

        ' The viewer's parameter prompt area is turned on; the values passed to the report still
        ' come from SetParameters below.
        Me.ReportViewer1.ShowParameterPrompts = True
        ' Zoom follows the viewer's ZoomPercent value rather than fitting the page or its width.
        Me.ReportViewer1.ZoomMode = ZoomMode.Percent
        ' Parameters are matched to the report definition by name, so each name string here must
        ' exist as a parameter there, or SetParameters throws.
        Dim RpDate_Time As New ReportParameter("Date_Time", Date_Time)
        ' Page_Number is sent as an empty string; no page value is computed in this method.
        Dim RpPage_Number As New ReportParameter("Page_Number", "")

        ' The company's display name is stored in the shared ClassCon member as well as sent to
        ' the report, so that member keeps the company of the last report opened.
        ClassCon.str_company = FrmCheckbookTracking.LblCompany.Text
        Dim RpUser As New ReportParameter("str_user", str_user)

        Dim RpCompany As New ReportParameter("str_company", ClassCon.str_company)
        Dim RpCheckbook As New ReportParameter("str_checkbook", str_checkbook)
        Dim RpStatut As New ReportParameter("str_statut", str_statut)
        ' The logo is addressed as a file path in the application's base directory, which is why
        ' external images are enabled on the next line.
        Dim RpLogo As New ReportParameter("str_img", AppDomain.CurrentDomain.BaseDirectory + "logo.jpg")

        ' Needed before rendering, because a local report does not load images from outside the
        ' report unless this is on.
        Me.ReportViewer1.LocalReport.EnableExternalImages = True
        ' All seven parameters are set in one call before the refresh, so the first render already
        ' has every caption.
        ReportViewer1.LocalReport.SetParameters(New ReportParameter() {RpDate_Time, RpPage_Number, RpCompany, RpUser, RpCheckbook, RpStatut, RpLogo})

        ' Renders the report with the filtered and sorted rows and the parameters set above.
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Gives the report window a keyboard exit: Escape closes the form, and every other key falls
    ''' through the Select unhandled.
    ''' </summary>
    Private Sub FrmReportChecksStatut_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode

            Case Keys.Escape
                Me.Close()

        End Select

    End Sub
    ''' <summary>
    ''' One handler serves both focus events, so Reduce_RAM_Memory.SaveMemory runs each time this
    ''' form gains or loses activation.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Deactivate

        ' Any exception from that call is caught and discarded, so it never interrupts switching
        ' between windows.
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try

    End Sub
End Class
