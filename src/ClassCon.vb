Imports System.Data.OleDb

''' <summary>
''' Connexion partagée à la base, commande et lecteur communs, et sauvegarde des paramètres.
''' </summary>
Module ClassCon

    Public sqlcon As OleDbConnection = Connecter()
    Public mycommand As New OleDbCommand
    Public SQLread As OleDbDataReader
    Public str_company As String
    Public strSauveParam As String

    ''' <summary>
    ''' Le dossier de la base (str_db_path, sinon celui du programme) devient |DataDirectory| avant
    ''' l'ouverture, pour que cette connexion et les TableAdapters lisent le même fichier.
    ''' </summary>
    Private Function Connecter() As OleDbConnection
        AppDomain.CurrentDomain.SetData("DataDirectory", If(String.IsNullOrEmpty(My.Settings.str_db_path), AppDomain.CurrentDomain.BaseDirectory, My.Settings.str_db_path))
        Dim con As New OleDbConnection(My.Settings.CheckbookTrackingConnectionString)
        con.Open()
        Return con
    End Function

    ''' <summary>
    ''' Les 14 paramètres joints par "|" dans l'ordre où My.MyApplication les relit de SauveParam.log.
    ''' </summary>
    Public Sub Sauve_Param_Global()
        With My.Settings
            strSauveParam = String.Join("|", .str_db_path, .logo_sizemode, .product_key, .edit_db_location,
                .splashscreen_timeout, .str_security, .str_init_sec, .option_bin_oct_dec_hex, .skin,
                .auto_update, .default_bank, .default_company, .default_statut, .str_startup_path)
        End With
    End Sub

End Module
