''' <summary>
''' Tests that the status form loads the seven statuses of a fresh database, lists them in id order
''' in its grid and saves a new status twice: first with its text still in the cell editor, then
''' after a rename through the binding source. A second form then reads the final name back. The
''' shortcut test points XDG_DESKTOP_DIR at a new temporary folder and runs the shortcut check
''' without a fresh database. It then expects exactly one file there that names the program's
''' executable.
''' </summary>
Public Class StatutAndShortcutTests

    <Fact>
    Public Sub FrmStatutListsTheStatusesAndSavesANewOne()
        Ui.Run(Sub()
                   Dim f As New FrmStatut
                   f.Show()
                   ' Pending window messages are processed before the dataset and grid are read.
                   Application.DoEvents()
                   Dim statuts = f.CheckbookTrackingDataSet.TblStatut.Select(Function(r) r.libstatut).ToList()
                   Assert.Equal({"Vierge", "Encaissé", "Instance", "Annulé", "Impayé", "Caution", "Préavis"}, statuts)
                   ' Each row becomes "id,name", and Nothing or DBNull cells turn into empty text.
                   ' Because the expected string ends at "7,Préavis", the grid must show no blank
                   ' add row.
                   Assert.Equal("1,Vierge;2,Encaissé;3,Instance;4,Annulé;5,Impayé;6,Caution;7,Préavis", String.Join(";", f.TblStatutDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join(",", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) "" & c.Value)))))

                   ' Typed last, still in the cell's editor when saved; then renamed and saved again.
                   f.BindingNavigatorAddNewItem.PerformClick()
                   f.TblStatutDataGridView.CurrentCell = f.TblStatutDataGridView.CurrentRow.Cells(1)
                   f.TblStatutDataGridView.BeginEdit(True)
                   f.TblStatutDataGridView.EditingControl.Text = "Retourné"
                   f.TblStatutBindingNavigatorSaveItem.PerformClick()
                   ' The new row is expected under idstatut 8, the one after the seven seeded
                   ' rows. This proves the editor's pending text was committed by the save.
                   Assert.Equal("Retourné", Ui.OleDb("OleDbCommand", "select libstatut from TblStatut where idstatut = 8", ClassCon.sqlcon).ExecuteScalar())
                   ' The rename bypasses the grid, so the second save must update row 8 rather
                   ' than insert a ninth row. The check below expects eight names, ending with
                   ' "Rejeté".
                   CType(f.TblStatutBindingSource.Current, DataRowView)("libstatut") = "Rejeté"
                   f.TblStatutBindingNavigatorSaveItem.PerformClick()
                   f.Close()

                   Dim again As New FrmStatut
                   again.Show()
                   Application.DoEvents()
                   Assert.Equal({"Vierge", "Encaissé", "Instance", "Annulé", "Impayé", "Caution", "Préavis", "Rejeté"}, again.CheckbookTrackingDataSet.TblStatut.Select(Function(r) r.libstatut))
               End Sub)
    End Sub

    <Fact>
    Public Sub CheckShortcutPutsAShortcutToTheProgramOnTheDesktop()
        Dim desktop As String = Path.Combine(Path.GetTempPath(), "desk-" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", desktop)
        Try
            ' Without a fresh database, the previous test's database and settings stay in place.
            Ui.Run(Sub() DesktopShortcut.CheckShortcut(), freshDatabase:=False)
        Finally
            ' The variable is cleared even if the run throws, so later tests use the normal
            ' desktop.
            Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", Nothing)
        End Try
        ' The folder is new and never created here, so this expects the check to create it and
        ' write exactly one file.
        Dim link As String = Directory.GetFiles(desktop).Single()
        Assert.Contains(Application.ExecutablePath, File.ReadAllText(link))
    End Sub

End Class
