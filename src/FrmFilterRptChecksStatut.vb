' Lets the user filter the chequebook status report by chequebook, status, beneficiary, year and
' bank, and then opens the report window. Load fills the year and bank lists through the shared
' ClassCon command and reader, then fills the status, beneficiary and chequebook-view tables. The
' chequebook list's filter combines the company code with the optional year and bank. It is
' rebuilt whenever the year, the bank or either Totalité box changes. The sort combos store the
' chosen column and direction in their Tag properties.
Imports System.Data.OleDb

Public Class FrmFilterRptChecksStatut

    Private Sub FrmFilterRptChecksStatut_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            With ClassCon.MyCommand
                .Connection = ClassCon.SQLCon
                ' There is no ORDER BY, so the year selected by default is whichever the database
                ' returns first. Years are stored as text and later compared as text against
                ' ANNEE.
                .CommandText = "select DISTINCT Year(DATECHECKBOOK) from TblCheckbook"
            End With
            CmbYear.Items.Clear()
            ' The command, connection and reader are shared through ClassCon, so the reader must
            ' be closed before the bank query reuses them.
            ClassCon.SQLRead = ClassCon.MyCommand.ExecuteReader
            While (ClassCon.SQLRead.Read())
                CmbYear.Items.Add(ClassCon.SQLRead(0).ToString())
            End While : ClassCon.SQLRead.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.ApplicationModal, My.Application.Info.Title)
        End Try
        ' Setting SelectedIndex raises CmbYear_SelectedIndexChanged, which sets the chequebook
        ' filter and refills V_CHECKBOOK_LIB. CmbBank is still empty at this point. With no
        ' chequebook there is no year to select, and the list stays empty.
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

        ' This also raises the change handler and refills the chequebook list, when there is a bank.
        If CmbBank.Items.Count > 0 Then CmbBank.SelectedIndex = 0

        TblStatutTableAdapter.Fill(Me.CheckbookTrackingDataSet.TblStatut) 'remplissage de la combobox statut
        ' The beneficiary list is limited to the current company's code, which is held in the main
        ' form's label Tag, before the table is filled.
        LibBenifBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"
        Lib_BenifTableAdapter.Fill(Me.CheckbookTrackingDataSet.Lib_Benif)

        ' The filter is rebuilt here because the year handler ran while the bank list was still
        ' empty. CheckBox4 drops the year condition and CheckBox5 drops the bank condition, so
        ' both ticked leaves only the company condition.
        If CheckBox4.Checked = True And CheckBox5.Checked = True Then
            VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"
        ElseIf CheckBox4.Checked = False And CheckBox5.Checked = True Then
            VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and ANNEE ='" & CmbYear.Text & "'"
        ElseIf CheckBox4.Checked = True And CheckBox5.Checked = False Then
            VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and libbanc ='" & CmbBank.Text.Replace("'", "''") & "'"
        ElseIf CheckBox4.Checked = False And CheckBox5.Checked = False Then
            VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and ANNEE ='" & CmbYear.Text & "'" & " and libbanc ='" & CmbBank.Text.Replace("'", "''") & "'"
        End If

        ' Refilling makes the chequebook rows arrive under the filter just set.
        V_CHECKBOOK_LIBTableAdapter.Fill(Me.CheckbookTrackingDataSet.V_CHECKBOOK_LIB)
        ' Setting these indexes raises the sort handlers, so the Tags start as "statut" and "ASC".
        ' Index 0 requires TblStatut to have returned at least one row.
        CmbStatut.SelectedIndex = 0
        CmbSort.SelectedIndex = 2
        CmbSortType.SelectedIndex = 0

    End Sub

    Private Sub BtnValider_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnValider.Click

        ' An empty chequebook text means the filter left nothing to print, so the report is not
        ' opened.
        If CmbCheckBook.Text = "" Then
            MsgBox("Pas de chéquiers à imprimer", MsgBoxStyle.Exclamation + MsgBoxStyle.ApplicationModal, My.Application.Info.Title)
        Else
            Try
                ' The report opens modally as the form's default instance. Any exception it raises
                ' while showing is reported here instead of closing this form.
                FrmReportChecksStatut.ShowDialog()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.ApplicationModal, My.Application.Info.Title)
            End Try
        End If

    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub CmbSort_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbSort.SelectedIndexChanged
        ' The Tag holds the sort column name. An index other than 0 to 2, such as -1 when nothing
        ' is selected, leaves the previous Tag unchanged.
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
        ' Index 0 gives "ASC" and 1 gives "DESC". Any other index keeps the old Tag.
        Select Case CmbSortType.SelectedIndex
            Case 0
                CmbSortType.Tag = "ASC"
            Case 1
                CmbSortType.Tag = "DESC"
        End Select
    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            ' This runs on both activation and deactivation. Any exception is swallowed so that
            ' switching focus never shows an error.
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Ticking the box disables the chequebook choice. This handler does not change the filter.
        If CheckBox1.Checked = True Then
            CmbCheckBook.Enabled = False
        Else
            CmbCheckBook.Enabled = True
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            CmbStatut.Enabled = False
        Else
            CmbStatut.Enabled = True
        End If
    End Sub

    Private Sub FrmFilterRptChecksStatut_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' In VB an empty Text equals Nothing, so the box is disabled whenever the filter left no
        ' chequebook.
        If CmbCheckBook.Text = Nothing Then
            CheckBox1.Enabled = False
        Else
            CheckBox1.Enabled = True
        End If
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ' Ticking the box disables the beneficiary choice. As with the other plain boxes, only the
        ' control's Enabled state changes.
        If CheckBox3.Checked = True Then
            CmbBenif.Enabled = False
        Else
            CmbBenif.Enabled = True
        End If
    End Sub

    Private Sub CmbYear_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbYear.SelectedIndexChanged
        ' This mirrors the filter built in Load and in CmbBank_SelectedIndexChanged, so all three
        ' must be kept identical. Ticking or unticking a Totalité box reruns it as a year or
        ' bank change does.
        If CheckBox4.Checked = True And CheckBox5.Checked = True Then
            VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"
        ElseIf CheckBox4.Checked = False And CheckBox5.Checked = True Then
            VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and ANNEE ='" & CmbYear.Text & "'"
        ElseIf CheckBox4.Checked = True And CheckBox5.Checked = False Then
            VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and libbanc ='" & CmbBank.Text.Replace("'", "''") & "'"
        ElseIf CheckBox4.Checked = False And CheckBox5.Checked = False Then
            VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and ANNEE ='" & CmbYear.Text & "'" & " and libbanc ='" & CmbBank.Text.Replace("'", "''") & "'"
        End If

        ' The view is refilled after every filter change, so the chequebook combo always reflects
        ' the current year, bank and company.
        V_CHECKBOOK_LIBTableAdapter.Fill(Me.CheckbookTrackingDataSet.V_CHECKBOOK_LIB)
    End Sub

    Private Sub CmbBank_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbBank.SelectedIndexChanged
        ' A bank change rebuilds the same filter as the year handler, because the filter depends
        ' on both combos.
        If CheckBox4.Checked = True And CheckBox5.Checked = True Then
            VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"
        ElseIf CheckBox4.Checked = False And CheckBox5.Checked = True Then
            VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and ANNEE ='" & CmbYear.Text & "'"
        ElseIf CheckBox4.Checked = True And CheckBox5.Checked = False Then
            VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and libbanc ='" & CmbBank.Text.Replace("'", "''") & "'"
        ElseIf CheckBox4.Checked = False And CheckBox5.Checked = False Then
            VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'" & " and ANNEE ='" & CmbYear.Text & "'" & " and libbanc ='" & CmbBank.Text.Replace("'", "''") & "'"
        End If

        ' This refill raises ListChanged, which restores the chequebook selection.
        V_CHECKBOOK_LIBTableAdapter.Fill(Me.CheckbookTrackingDataSet.V_CHECKBOOK_LIB)
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            CmbYear.Enabled = False
        Else
            CmbYear.Enabled = True
        End If
        ' The year handler is enough for both boxes because it rebuilds the filter from both
        ' checkboxes and both combos.
        CmbYear_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = True Then
            CmbBank.Enabled = False
        Else
            CmbBank.Enabled = True
        End If
        ' The bank box calls the year handler as well, since that handler covers the bank
        ' condition too.
        CmbYear_SelectedIndexChanged(sender, e)
    End Sub

    ' Mono : la liste des chéquiers perd sa sélection quand le Fill ajoute les lignes une à une ; elle
    ' reprend ici la position de la source, comme sous Windows.
    Private Sub VCHECKBOOKLIBBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles VCHECKBOOKLIBBindingSource.ListChanged
        ' While the combo holds fewer items than the source, nothing is done. For example, after a
        ' Fill of five rows, the position is applied only once the combo also has five items.
        If CmbCheckBook.Items.Count = VCHECKBOOKLIBBindingSource.Count Then CmbCheckBook.SelectedIndex = VCHECKBOOKLIBBindingSource.Position
    End Sub
End Class
