''' <summary>
''' Exercises four tool forms, each on the UI thread with a fresh database. The calculator is driven
''' by clicking its named buttons, and the processor list is checked against the runtime's processor
''' count. The about box's version label is checked against the assembly version, and the activation
''' form must reject an unknown key. Message boxes are answered by queueing Ui.AnswerMessage before
''' the click that opens them, and their texts are read back from Ui.Messages.
''' </summary>
Public Class ToolsTests

    <Fact>
    Public Sub CalculatorComputesInDecimalAndHexadecimalAndRefusesDivisionByZero()
        Ui.Run(Sub()
                   Dim f As New calculatrices
                   f.Show()
                   ' Each space-separated token names the button "Cmd"+token in TableLayoutPanel1,
                   ' so an unknown token fails in the cast.
                   Dim press = Sub(keys As String)
                                   For Each k In keys.Split(" "c)
                                       CType(f.TableLayoutPanel1.Controls("Cmd" & k), Button).PerformClick()
                                   Next
                               End Sub
                   ' "," is the decimal key: 12.5 + 7.5 gives 20.
                   press("1 2 , 5 + 7 , 5 =")
                   Assert.Equal("20", f.TxtDisplay.Text)
                   f.RdoHex.PerformClick()
                   ' CE clears the display first; in hexadecimal, FF + 1 is 255 + 1 = 256, shown
                   ' as 100.
                   press("CE F F + 1 =")
                   Assert.Equal("100", f.TxtDisplay.Text)
                   Ui.AnswerMessage(DialogResult.OK)
                   press("5 ÷ 0 =")
                   Assert.Equal({"Division par zéro impossible"}, Ui.Messages)
                   f.Close()

                   Dim again As New calculatrices
                   again.Show()
                   ' A new instance opens in hexadecimal, so the chosen base outlives the form
                   ' that chose it.
                   Assert.True(again.RdoHex.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub CPUInfosShowsThisMachinesProcessors()
        Ui.Run(Sub()
                   Dim f As New CPUInfos
                   f.Show()
                   Dim logiques = f.LstCPU.Items.Cast(Of ListViewItem).Where(Function(i) i.Text = "Processeurs logiques")
                   ' Logical processor counts are summed over every matching row, so machines
                   ' listing several processors still match the total.
                   Assert.Equal(Environment.ProcessorCount, logiques.Sum(Function(i) CInt(i.SubItems(1).Text)))
               End Sub)
    End Sub

    <Fact>
    Public Sub FrmAboutShowsTheVersion()
        Ui.Run(Sub()
                   Dim f As New FrmAbout
                   f.Show()
                   Assert.Equal("Version " & GetType(FrmAbout).Assembly.GetName().Version.ToString(), f.LblVersion.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub FrmActivationRefusesAnUnknownKey()
        Ui.Run(Sub()
                   Dim f As New FrmActivation
                   f.Show()
                   f.TxtProductKey.Text = "AAAA-BBBB-CCCC-DDDD"
                   Ui.AnswerMessage(DialogResult.OK)
                   f.BtnActivate.PerformClick()
                   Assert.Equal({"vérifier la clé de produit !!!"}, Ui.Messages)
                   ' Fresh resets the settings, so an empty key shows the refusal stored nothing.
                   Assert.Equal("", Settings.product_key)
                   Assert.True(f.Visible)
               End Sub)
    End Sub

End Class
