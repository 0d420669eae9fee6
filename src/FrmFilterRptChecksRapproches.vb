''' <summary>
''' Choix de l'état des chèques non rapprochés (Instance, Impayé) : année, banque, chéquier,
''' bénéficiaire et tri, lus par FrmReportChecksRapproches. Les cases « Totalité » lèvent leur filtre.
''' </summary>
Public Class FrmFilterRptChecksRapproches

    ''' <summary>
    ''' Follows the same loading order as the due-date filter form: years, banks, beneficiaries,
    ''' then chequebooks. This form has no status list, and CheckBox3 rather than CheckBox5 is the
    ''' all-banks box.
    ''' </summary>
    Private Sub FrmFilterRptChecksRapproches_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            With ClassCon.MyCommand
                .Connection = ClassCon.SQLCon
                .CommandText = "select DISTINCT Year(DATECHECKBOOK) from TblCheckbook"
            End With
            CmbYear.Items.Clear()
            ClassCon.SQLRead = ClassCon.MyCommand.ExecuteReader
            While (ClassCon.SQLRead.Read())
                CmbYear.Items.Add(ClassCon.SQLRead(0).ToString())
            End While : ClassCon.SQLRead.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.ApplicationModal, My.Application.Info.Title)
        End Try
        ' The guard avoids the exception SelectedIndex = 0 throws on an empty list. Setting it
        ' fires CmbYear_SelectedIndexChanged, which filters and fills the chequebook list before
        ' the banks are loaded.
        If CmbYear.Items.Count > 0 Then CmbYear.SelectedIndex = 0

        Try
            With ClassCon.MyCommand
                .Connection = ClassCon.SQLCon
                .CommandText = "select DISTINCT libbanc from V_CHECKBOOK"
            End With
            CmbBank.Items.Clear()
            ClassCon.SQLRead = ClassCon.MyCommand.ExecuteReader
            While (ClassCon.SQLRead.Read())
                CmbBank.Items.Add(ClassCon.SQLRead(0).ToString())
            End While : ClassCon.SQLRead.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.ApplicationModal, My.Application.Info.Title)
        End Try

        ' Fires the bank handler and a second fill. The filter is built again below, so the result
        ' depends only on the final year, bank and checkbox values.
        If CmbBank.Items.Count > 0 Then CmbBank.SelectedIndex = 0

        ' Beneficiaries are restricted to the company code in FrmCheckbookTracking.LblCompany.Tag,
        ' with the filter set before the Fill.
        LibBenifBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"
        Lib_BenifTableAdapter.Fill(Me.CheckbookTrackingDataSet.Lib_Benif)

        ' Four cases come from CheckBox4 (all years) and CheckBox3 (all banks). Example: both
        ' unticked gives cod_soc, ANNEE and libbanc conditions joined by and, while both ticked
        ' keeps only cod_soc. Doubling quotes keeps a bank name containing ' inside its literal.
        If CheckBox4.Checked = True And CheckBox3.Checked = True Then
            VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"
        ElseIf CheckBox4.Checked = False And CheckBox3.Checked = True Then
            VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and ANNEE ='" & CmbYear.Text & "'"
        ElseIf CheckBox4.Checked = True And CheckBox3.Checked = False Then
            VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and libbanc ='" & CmbBank.Text.Replace("'", "''") & "'"
        ElseIf CheckBox4.Checked = False And CheckBox3.Checked = False Then
            VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and ANNEE ='" & CmbYear.Text & "'" & " and libbanc ='" & CmbBank.Text.Replace("'", "''") & "'"
        End If

        ' The chequebook list shows only the filtered rows. If none match, CmbCheckBook's text
        ' stays empty and BtnValider refuses to open the report.
        V_CHECKBOOK_LIBTableAdapter.Fill(Me.CheckbookTrackingDataSet.V_CHECKBOOK_LIB)
        ' Indexes 2 and 0 store "statut" and "ASC" in the Tags through the handlers below; both
        ' lists must already hold these items.
        CmbSort.SelectedIndex = 2
        CmbSortType.SelectedIndex = 0

    End Sub

    Private Sub BtnValider_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnValider.Click

        ' Empty text means no chequebook matched, so there is nothing to print.
        If CmbCheckBook.Text = "" Then
            MsgBox("Pas de chéquiers à imprimer", MsgBoxStyle.Exclamation + MsgBoxStyle.ApplicationModal, My.Application.Info.Title)
        Else
            Try
                ' Opened modally; any exception raised while the report form opens is caught here
                ' and shown as a message.
                FrmReportChecksRapproches.ShowDialog()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.ApplicationModal, My.Application.Info.Title)
            End Try
        End If

    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub CmbSort_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbSort.SelectedIndexChanged
        ' Indexes 0 to 2 map to the column names kept in Tag; -1 or any later index keeps the
        ' previous value.
        Select Case CmbSort.SelectedIndex
            Case 0
                CmbSort.Tag = "idcheckbook"
            Case 1
                CmbSort.Tag = "libcheckbook"
            Case 2
                CmbSort.Tag = "statut"
        End Select
    End Sub

    Private Sub CmbSortType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbSortType.SelectedIndexChanged
        ' 0 stores ASC and 1 stores DESC; other indexes leave the Tag unchanged.
        Select Case CmbSortType.SelectedIndex
            Case 0
                CmbSortType.Tag = "ASC"
            Case 1
                CmbSortType.Tag = "DESC"
        End Select
    End Sub

    ''' <summary>
    ''' Exceptions from SaveMemory are swallowed, so activation changes never display an error.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            CmbCheckBook.Enabled = False
        Else
            CmbCheckBook.Enabled = True
        End If
    End Sub

    Private Sub FrmFilterRptChecksRapproches_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Evaluated once, when the form first appears; later refills of the chequebook list do not
        ' re-enable or disable this box.
        If CmbCheckBook.Text = Nothing Then
            CheckBox1.Enabled = False
        Else
            CheckBox1.Enabled = True
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' Here CheckBox2 controls the beneficiary combo, not a status one.
        If CheckBox2.Checked = True Then
            CmbBenif.Enabled = False
        Else
            CmbBenif.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the filter from both combos and both Totalité boxes. CmbBank_SelectedIndexChanged
    ''' holds an identical copy, and both must change together with the block in Load.
    ''' </summary>
    Private Sub CmbYear_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbYear.SelectedIndexChanged
        If CheckBox4.Checked = True And CheckBox3.Checked = True Then
            VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"
        ElseIf CheckBox4.Checked = False And CheckBox3.Checked = True Then
            VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and ANNEE ='" & CmbYear.Text & "'"
        ElseIf CheckBox4.Checked = True And CheckBox3.Checked = False Then
            VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and libbanc ='" & CmbBank.Text.Replace("'", "''") & "'"
        ElseIf CheckBox4.Checked = False And CheckBox3.Checked = False Then
            VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and ANNEE ='" & CmbYear.Text & "'" & " and libbanc ='" & CmbBank.Text.Replace("'", "''") & "'"
        End If

        V_CHECKBOOK_LIBTableAdapter.Fill(Me.CheckbookTrackingDataSet.V_CHECKBOOK_LIB)
    End Sub

    Private Sub CmbBank_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbBank.SelectedIndexChanged
        If CheckBox4.Checked = True And CheckBox3.Checked = True Then
            VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"
        ElseIf CheckBox4.Checked = False And CheckBox3.Checked = True Then
            VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and ANNEE ='" & CmbYear.Text & "'"
        ElseIf CheckBox4.Checked = True And CheckBox3.Checked = False Then
            VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and libbanc ='" & CmbBank.Text.Replace("'", "''") & "'"
        ElseIf CheckBox4.Checked = False And CheckBox3.Checked = False Then
            VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and ANNEE ='" & CmbYear.Text & "'" & " and libbanc ='" & CmbBank.Text.Replace("'", "''") & "'"
        End If

        V_CHECKBOOK_LIBTableAdapter.Fill(Me.CheckbookTrackingDataSet.V_CHECKBOOK_LIB)
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            CmbYear.Enabled = False
        Else
            CmbYear.Enabled = True
        End If
        ' Ticking or unticking does not move CmbYear's selection, so the handler is invoked
        ' directly to apply the change.
        CmbYear_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            CmbBank.Enabled = False
        Else
            CmbBank.Enabled = True
        End If
        ' The year handler serves here too, since its body is the same as the bank handler's.
        CmbYear_SelectedIndexChanged(sender, e)
    End Sub

    ' Mono : la liste des chéquiers perd sa sélection quand le Fill ajoute les lignes une à une ; elle
    ' reprend ici la position de la source, comme sous Windows.
    Private Sub VCHECKBOOKLIBBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles VCHECKBOOKLIBBindingSource.ListChanged
        ' During a Fill, ListChanged fires once per added row. The selection is copied only when
        ' the combo has caught up with the source's count, because an earlier index could exceed
        ' the items present. Position is -1 on an empty source, which clears the selection.
        If CmbCheckBook.Items.Count = VCHECKBOOKLIBBindingSource.Count Then CmbCheckBook.SelectedIndex = VCHECKBOOKLIBBindingSource.Position
    End Sub
End Class
