Imports System.ComponentModel
Imports System.Data.OleDb

Namespace CheckbookTrackingDataSetTableAdapters

    ''' <summary>
    ''' Ce que les TableAdapters générés ont en commun : Fill sur "select * from" la table ou la vue,
    ''' Update par les commandes d'un OleDbCommandBuilder, sur la connexion de ClassCon.
    ''' </summary>
    Public MustInherit Class TableAdapterBase
        Inherits Component

        ''' <summary>
        ''' Table or view name fixed by each subclass constructor. It is spliced into the SELECT
        ''' behind every Fill and Update.
        ''' </summary>
        Private ReadOnly tableName As String
        ''' <summary>
        ''' When False, Fill keeps the rows already in the target table and adds the loaded rows to
        ''' them.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        Protected Sub New(tableName As String)
            Me.tableName = tableName
        End Sub

        ''' <summary>
        ''' Defaults to the module-wide connection that ClassCon opens, so adapters and the shared
        ''' command read the same database file unless this is reassigned.
        ''' </summary>
        Public Property Connection As OleDbConnection = ClassCon.sqlcon

        ''' <summary>
        ''' A new adapter is built on each call, so nothing is cached between Fill and Update.
        ''' Creating the OleDbCommandBuilder binds it to the adapter, which then generates INSERT,
        ''' UPDATE and DELETE commands from the SELECT.
        ''' </summary>
        Private Function Adapter() As OleDbDataAdapter
            Dim a As New OleDbDataAdapter(New OleDbCommand("select * from " & tableName, Connection))
            Dim cb As New OleDbCommandBuilder(a)
            Return a
        End Function

        ''' <summary>
        ''' Les lignes sont lues dans une copie de la table puis ajoutées une à une : la grille de Mono
        ''' ne reprend pas les lignes qu'un Fill charge d'un bloc dans une table déjà liée.
        ''' </summary>
        Public Function Fill(dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            ' Clone copies columns and constraints but no rows, so the adapter fills a table that
            ' no grid is bound to.
            Dim loaded As DataTable = dataTable.Clone()
            Dim count As Integer = Adapter().Fill(loaded)
            For Each row As DataRow In loaded.Rows
                ' ImportRow keeps each row's state, so imported rows stay Unchanged and a later
                ' Update does not send them back.
                dataTable.ImportRow(row)
            Next
            ' Counts the rows read into the copy. For example, 12 database rows return 12 whether
            ' or not the target was cleared first.
            Return count
        End Function

        Public Function Update(dataTable As DataTable) As Integer
            ' Picks the table's added, modified and deleted rows, in table order, and sends them
            ' through the row-by-row overload below.
            Return Update(dataTable.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted))
        End Function

        ''' <summary>
        ''' Ligne par ligne : une ligne ajoutée prend le numéro que la base lui a donné, sans quoi
        ''' l'UPDATE ou le DELETE suivant chercherait son numéro provisoire (-1).
        ''' </summary>
        Public Function Update(dataRows As DataRow()) As Integer
            Dim count As Integer = 0
            ' An empty array returns here, before dataRows(0) is read, because that read would
            ' throw.
            If dataRows.Length = 0 Then Return 0
            Dim a As OleDbDataAdapter = Adapter()
            ' This is the first AutoIncrement column of the first row's table, and every row is
            ' treated as belonging to that table. With no such column, added rows keep the key
            ' they already hold.
            Dim id As DataColumn = dataRows(0).Table.Columns.Cast(Of DataColumn).FirstOrDefault(Function(c) c.AutoIncrement)
            For Each row As DataRow In dataRows
                Dim added As Boolean = row.RowState = DataRowState.Added
                ' After a successful send, the adapter accepts the row's changes, so an added row
                ' is Unchanged from here on.
                count += a.Update({row})
                If added AndAlso id IsNot Nothing Then
                    ' Setting the key marks the row Modified again, and AcceptChanges right after
                    ' returns it to Unchanged so no extra UPDATE is sent. Example: a row added as
                    ' -1 is inserted and gets 42 from the database, and a later delete then
                    ' targets 42.
                    row(id) = New OleDbCommand("select last_insert_rowid()", Connection).ExecuteScalar()
                    row.AcceptChanges()
                End If
            Next
            Return count
        End Function
    End Class

    ''' <summary>
    ''' Each subclass only passes its table or view name, and all behaviour comes from
    ''' TableAdapterBase.
    ''' </summary>
    Public Class TblBancTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("TblBanc")
        End Sub
    End Class

    Public Class TblCheckTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("TblCheck")
        End Sub
    End Class

    Public Class TblCheckbookTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("TblCheckbook")
        End Sub
    End Class

    Public Class TblStatutTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("TblStatut")
        End Sub
    End Class

    Public Class TblSocieteTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("TblSociete")
        End Sub
    End Class

    Public Class TblUserTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("TblUser")
        End Sub
    End Class

    Public Class TblLogoTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("TblLogo")
        End Sub
    End Class

    Public Class V_CHECKBOOKTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("V_CHECKBOOK")
        End Sub
    End Class

    Public Class V_CHECKBOOK_LIBTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("V_CHECKBOOK_LIB")
        End Sub
    End Class

    Public Class QueryCheckTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("QueryCheck")
        End Sub
    End Class

    Public Class Lib_BenifTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("Lib_Benif")
        End Sub
    End Class

    ''' <summary>
    ''' Enregistre en une fois les changements des tables d'un CheckbookTrackingDataSet, dans l'ordre
    ''' des relations : parents d'abord pour les ajouts et modifications, enfants d'abord pour les
    ''' suppressions.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property Connection As OleDbConnection
        Public Property TblBancTableAdapter As TblBancTableAdapter
        Public Property TblCheckTableAdapter As TblCheckTableAdapter
        Public Property TblCheckbookTableAdapter As TblCheckbookTableAdapter
        Public Property TblStatutTableAdapter As TblStatutTableAdapter
        Public Property TblSocieteTableAdapter As TblSocieteTableAdapter
        Public Property TblUserTableAdapter As TblUserTableAdapter
        Public Property TblLogoTableAdapter As TblLogoTableAdapter

        Public Function UpdateAll(dataSet As CheckbookTrackingDataSet) As Integer
            ' The list order is the insert and modify order. The view and query adapters are not
            ' part of this save.
            Dim pairs As New List(Of KeyValuePair(Of TableAdapterBase, DataTable)) From {
                New KeyValuePair(Of TableAdapterBase, DataTable)(TblSocieteTableAdapter, dataSet.TblSociete),
                New KeyValuePair(Of TableAdapterBase, DataTable)(TblBancTableAdapter, dataSet.TblBanc),
                New KeyValuePair(Of TableAdapterBase, DataTable)(TblCheckbookTableAdapter, dataSet.TblCheckbook),
                New KeyValuePair(Of TableAdapterBase, DataTable)(TblCheckTableAdapter, dataSet.TblCheck),
                New KeyValuePair(Of TableAdapterBase, DataTable)(TblStatutTableAdapter, dataSet.TblStatut),
                New KeyValuePair(Of TableAdapterBase, DataTable)(TblUserTableAdapter, dataSet.TblUser),
                New KeyValuePair(Of TableAdapterBase, DataTable)(TblLogoTableAdapter, dataSet.TblLogo)}
            ' Adapters left unset are dropped, and changes in their tables are not saved.
            pairs.RemoveAll(Function(p) p.Key Is Nothing)
            Dim count As Integer = 0
            For Each p In pairs
                ' The first pass sends added and modified rows, in list order.
                count += p.Key.Update(p.Value.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent))
            Next
            ' Reversing the list makes the deletion pass run from TblLogo back to TblSociete.
            pairs.Reverse()
            For Each p In pairs
                count += p.Key.Update(p.Value.Select(Nothing, Nothing, DataViewRowState.Deleted))
            Next
            ' Returns the sum of both passes. For example, two rows added to TblBanc and one
            ' deleted from TblCheck give 3.
            Return count
        End Function
    End Class

End Namespace
