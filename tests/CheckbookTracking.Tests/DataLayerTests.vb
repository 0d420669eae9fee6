Imports CheckbookTracking.CheckbookTrackingDataSetTableAdapters

Public Class DataLayerTests

    ''' <summary>The chequebook insert of FrmCheckBook.Action_Save, then the main window's year and combo look-ups.</summary>
    Private Shared Function InsertCheckbook(label As String, day As Date) As String
        With mycommand
            .Connection = sqlcon
            .Parameters.Clear()
            .CommandText = "Insert into TblCheckbook(libcheckbook,idbanc,datecheckbook,nbrcheck,firstcheck,lastcheck,cloture,cod_soc)values(?,?,?,?,?,?,?,?)"
            .Parameters.AddWithValue("@libcheckbook", label)
            .Parameters.AddWithValue("@idbanc", "1")
            .Parameters.AddWithValue("@datecheckbook", day.ToShortDateString)
            .Parameters.AddWithValue("@nbrcheck", "25")
            .Parameters.AddWithValue("@firstcheck", "0000001")
            .Parameters.AddWithValue("@lastcheck", "0000025")
            .Parameters.AddWithValue("@cloture", "Non")
            .Parameters.AddWithValue("@cod_soc", "S0001")
            .ExecuteNonQuery()
            .Parameters.Clear()
        End With
        Using cmd = OleDb("OleDbCommand", "select max(idcheckbook) from TblCheckbook", sqlcon)
            Return cmd.ExecuteScalar().ToString()
        End Using
    End Function

    Private Shared Sub AddBank(label As String, logo As Byte())
        Dim table As New DataTable
        Dim adapter = OleDb("OleDbDataAdapter", OleDb("OleDbCommand", "select * from TblBanc where idbanc =0", sqlcon))
        OleDb("OleDbCommandBuilder", adapter)
        adapter.Fill(table)
        Dim r As DataRow = table.NewRow
        r.Item("libbanc") = label
        r.Item("logo_banc") = logo
        table.Rows.Add(r)
        adapter.Update(table)
    End Sub

    <Fact>
    Public Sub ChequebookInsertIsFoundByYearAndComboText()
        Ui.Run(Sub()
                   AddBank("BNP", Nothing)
                   Dim id As String = InsertCheckbook("Chéquier A", New Date(2026, 12, 14))
                   Assert.Equal("14/12/2026", New Date(2026, 12, 14).ToShortDateString)

                   mycommand.CommandText = "select DISTINCT Year(DATECHECKBOOK) from TblCheckbook where cod_soc= ?"
                   mycommand.Parameters.AddWithValue("@cod_soc", "S0001")
                   SQLread = mycommand.ExecuteReader
                   Assert.True(SQLread.Read)
                   Assert.Equal("2026", SQLread(0).ToString)
                   SQLread.Close()
                   mycommand.Parameters.Clear()

                   mycommand.CommandText = "select idcheckbook from V_CHECKBOOK where libcheckbook + ' - ' + libbanc=? and cod_soc =?"
                   mycommand.Parameters.AddWithValue("?", "Chéquier A - BNP")
                   mycommand.Parameters.AddWithValue("?", "S0001")
                   SQLread = mycommand.ExecuteReader
                   Assert.True(SQLread.Read)
                   Assert.Equal(id, SQLread.Item(0).ToString)
                   SQLread.Close()
                   mycommand.Parameters.Clear()
               End Sub)
    End Sub

    <Fact>
    Public Sub ViewsFillAndAnEditedChequeIsSavedByUpdateAll()
        Ui.Run(Sub()
                   AddBank("BNP", Nothing)
                   Dim id As Integer = CInt(InsertCheckbook("Chéquier A", New Date(2025, 3, 2)))
                   Using cmd = OleDb("OleDbCommand", "Insert into TblCheck(idcheckbook,numcheck,libbanc,statut,cod_soc)values(?,?,?,?,?)", sqlcon)
                       cmd.Parameters.AddWithValue("@idcheckbook", id)
                       cmd.Parameters.AddWithValue("@numcheck", "0000001")
                       cmd.Parameters.AddWithValue("@libbanc", "BNP")
                       cmd.Parameters.AddWithValue("@statut", "Vierge")
                       cmd.Parameters.AddWithValue("@cod_soc", "S0001")
                       cmd.ExecuteNonQuery()
                   End Using
                   Dim ds As New CheckbookTrackingDataSet
                   Call New V_CHECKBOOK_LIBTableAdapter().Fill(ds.V_CHECKBOOK_LIB)
                   Assert.Equal("Chéquier A - BNP", ds.V_CHECKBOOK_LIB(0).SLIB)
                   Assert.Equal(2025S, ds.V_CHECKBOOK_LIB(0).ANNEE)
                   Call New V_CHECKBOOKTableAdapter().Fill(ds.V_CHECKBOOK)
                   Assert.Equal("Ma Société", ds.V_CHECKBOOK(0).Lib_Soc)

                   Dim checks As New TblCheckTableAdapter
                   checks.Fill(ds.TblCheck)
                   Dim row = ds.TblCheck(0)
                   row.mntcheck = 1234.5D
                   row.datecheck = New Date(2026, 1, 31)
                   row.echdate = New Date(2026, 2, 28)
                   row.statut = "Encaissé"
                   row.beneficiaire = "Dupont"
                   Dim manager As New TableAdapterManager With {.TblCheckTableAdapter = checks}
                   manager.UpdateAll(ds)

                   Dim again As New CheckbookTrackingDataSet
                   checks.Fill(again.TblCheck)
                   Assert.Equal(1234.5D, again.TblCheck(0).mntcheck)
                   Assert.Equal(New Date(2026, 1, 31), again.TblCheck(0).datecheck)
                   Assert.Equal(New Date(2026, 2, 28), again.TblCheck(0).echdate)
                   Assert.Equal("Encaissé", again.TblCheck(0).statut)
                   Call New QueryCheckTableAdapter().Fill(again.QueryCheck)
                   Assert.Equal("Chéquier A", again.QueryCheck(0).libcheckbook)
                   Call New Lib_BenifTableAdapter().Fill(again.Lib_Benif)
                   Assert.Equal("Dupont", again.Lib_Benif(0).beneficiaire)
               End Sub)
    End Sub

    <Fact>
    Public Sub CommandBuilderInsertsABankWithItsLogo()
        Ui.Run(Sub()
                   AddBank("Société Générale", New Byte() {1, 2, 3})
                   Using cmd = OleDb("OleDbCommand", "select max(idbanc) from TblBanc", sqlcon)
                       Assert.Equal("1", cmd.ExecuteScalar().ToString)
                   End Using
                   Dim ds As New CheckbookTrackingDataSet
                   Call New TblBancTableAdapter().Fill(ds.TblBanc)
                   Assert.Equal(New Byte() {1, 2, 3}, ds.TblBanc(0).logo_banc)
               End Sub)
    End Sub

    <Fact>
    Public Sub SauveParamGlobalWritesTheFourteenSettingsInReadBackOrder()
        Ui.Run(Sub()
                   With Settings
                       .logo_sizemode = "Zoom" : .product_key = "" : .edit_db_location = "" : .splashscreen_timeout = 2
                       .str_security = 2019 : .str_init_sec = "x" : .option_bin_oct_dec_hex = "Hex" : .skin = "s"
                       .auto_update = "0" : .default_bank = "BNP" : .default_company = "Ma Société"
                       .default_statut = "Encaissé" : .str_startup_path = "C:\CHECKBOOKTRACKING"
                   End With
                   Sauve_Param_Global()
                   Assert.Equal(Settings.str_db_path & "|Zoom|||2|2019|x|Hex|s|0|BNP|Ma Société|Encaissé|C:\CHECKBOOKTRACKING", strSauveParam)
               End Sub)
    End Sub

End Class
