''' <summary>
''' Collects a bank's label and an optional logo, then asks for confirmation and hands the save to
''' FrmBank.Action_Save. The label is required: an empty entry, from the Save button or from Enter
''' in the text box, hides PicMandatoryField2 and sets an ErrorProvider message, and typing text
''' clears both again. A logo chosen through BtnBank becomes the button's background, and its file
''' path is kept in BtnBank.Tag, which Load resets to Nothing. Closing, by Cancel, Escape or any
''' other route, clears the error, restores the marker and releases the logo this dialog loaded.
''' </summary>
Public Class FrmSaveBank
    ''' <summary>The logo this dialog loaded from a file, released when replaced or on closing.</summary>
    Private Logo As Image

    Private Sub CmdSave_Click(sender As System.Object, e As System.EventArgs) Handles CmdSave.Click
        'MXMandatory field
        Dim LibBank As String
     
        ' Trimming makes a label of only spaces count as empty, so it is refused here.
        LibBank = Trim(TxtLibelle.Text)
        If LibBank = String.Empty Then
            PicMandatoryField2.Hide()
            ErrorProvider1.SetError(TxtLibelle, "Ajouter le libellé")
            TxtLibelle.Focus()
            Exit Sub
        End If

        '----------------------------------------------------------------------------------------------
        If MsgBox("Etes-vous sûr que vous voulez enregistrer la banque ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Banques") = MsgBoxResult.Yes Then
            ' FrmBank does the saving; nothing after it closes or clears this dialog.
            FrmBank.Action_Save()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub CmdCancel_Click(sender As System.Object, e As System.EventArgs) Handles CmdCancel.Click
        'MxControl
        Me.Close()
    End Sub

    Private Sub FrmSaveBank_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'MXControl
        ErrorProvider1.Clear()
        ' Restores the marker hidden by a failed check, so the next showing of the form starts in
        ' its normal state.
        PicMandatoryField2.Show()
        ' The bank's own logo shown on edit belongs to FrmBank's picture box and is left alone.
        If Logo IsNot Nothing Then
            ' The button is detached first so it never paints an image that has been disposed.
            If BtnBank.BackgroundImage Is Logo Then BtnBank.BackgroundImage = Nothing
            Logo.Dispose()
            Logo = Nothing
        End If
    End Sub

    Private Sub TxtLibelle_TextChanged(sender As Object, e As System.EventArgs) Handles TxtLibelle.TextChanged
        'MXControl
        If TxtLibelle.Text <> vbNullString Then
            ErrorProvider1.Clear()
            PicMandatoryField2.Show()
        End If
    End Sub

    Private Sub FrmSaveBank_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        'MXControl
        TxtLibelle.Focus()
    End Sub

    Private Sub TxtLibelle_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtLibelle.KeyPress
        'MXControl
        If e.KeyChar = Convert.ToChar(1) Then
            DirectCast(sender, TextBox).SelectAll()
            e.Handled = True
        End If
    End Sub

    Private Sub FrmSaveBank_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'MXControl
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub TxtLibelle_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtLibelle.KeyDown
        'MXControl
        Select Case e.KeyCode
            Case Keys.Enter
                If TxtLibelle.Text <> vbNullString Then
                    ' Neither argument is used by CmdSave_Click, and it trims again, so a label of
                    ' only spaces still fails there.
                    Call CmdSave_Click(Nothing, Nothing)
                Else
                    PicMandatoryField2.Hide()
                    ErrorProvider1.SetError(TxtLibelle, "Ajouter le libellé")
                    TxtLibelle.Focus()
                End If
        End Select
    End Sub

    Private Sub TxtMntY_KeyPress(sender As Object, e As KeyPressEventArgs)
        'MxControl
        If e.KeyChar = Convert.ToChar(1) Then
            DirectCast(sender, TextBox).SelectAll()
            e.Handled = True
        End If

        Dim KeyAsc As Short
        KeyAsc = Asc(e.KeyChar)
        ' Only digits and Backspace (Chr(8)) get through. For example, "5" is found at position 6
        ' and passes, while "a" gives 0 and is swallowed. Ctrl+A, already handled above, also
        ' gives 0 here.
        If InStr("0123456789" & Chr(8), Chr(KeyAsc)) = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub Form_Activated_Deactivate(sender As Object, e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            ' Runs on every activation and deactivation; any exception is swallowed so that
            ' changing focus never shows an error.
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TxtSharpNumber_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        'MxControl
        If e.KeyChar = Convert.ToChar(1) Then
            DirectCast(sender, TextBox).SelectAll()
            e.Handled = True
        End If

        Dim KeyAsc As Short
        KeyAsc = Asc(e.KeyChar)
        If InStr("0123456789" & Chr(8), Chr(KeyAsc)) = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub BtnBank_Click(sender As Object, e As EventArgs) Handles BtnBank.Click
        'Setting logo name
        Dim OpenFileDialog As New OpenFileDialog
        Dim resultaFileDialog As DialogResult

        With OpenFileDialog
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
            .Title = "Ajouter un logo"
            .FileName = ""
            .Filter = "Tous les fichiers (*.*)|*.*| Fichiers images (*.jpg)|*.jpg|(*.jpeg)|*.JPEG|(*.gif)|*.gif|(*.png)|*.png"
            .RestoreDirectory = True
            resultaFileDialog = .ShowDialog
        End With

        If resultaFileDialog = DialogResult.OK Then
            Try
                ' The Bitmap is copied from the file's own, which is disposed at once, so GDI+ does
                ' not keep the file open; a file that is not an image throws and is reported below.
                Dim Img As Image
                Using Fichier As New Bitmap(OpenFileDialog.FileName)
                    Img = New Bitmap(Fichier)
                End Using
                ' The new image is attached before the old one is disposed, so the button never
                ' holds a released image.
                BtnBank.BackgroundImage = Img
                ' A logo picked before is released once replaced.
                If Logo IsNot Nothing Then Logo.Dispose()
                Logo = Img
                '---------------------------------------
                'Keeping picture path on the button tag
                '---------------------------------------
                BtnBank.Tag = OpenFileDialog.FileName

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
            End Try
        End If
    End Sub

    Private Sub FrmSaveBank_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Clearing the Tag means a dialog closed without picking a logo reports no path.
        BtnBank.Tag = Nothing
    End Sub
End Class
