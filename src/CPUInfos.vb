''' <summary>
''' On load, asks WMI for every processor and adds five label and value rows per processor to
''' LstCPU: name, manufacturer, cores, logical processors and maximum clock in MHz. Any failure is
''' shown in a critical message box.
''' </summary>
Public Class CPUInfos

    Private Sub CPUInfos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' WMI describes each physical processor: one group of lines per processor.
            Dim searcher As New Management.ManagementObjectSearcher("SELECT * FROM Win32_Processor")
            For Each cpu As Management.ManagementObject In searcher.Get()
                ' Convert.ToString turns a missing (null) WMI property into an empty string
                ' instead of throwing, and Trim removes padding around the processor name.
                LstCPU.Items.Add("Processeur").SubItems.Add(Convert.ToString(cpu("Name")).Trim)
                LstCPU.Items.Add("Fabricant").SubItems.Add(Convert.ToString(cpu("Manufacturer")))
                LstCPU.Items.Add("Nombre de cœurs").SubItems.Add(Convert.ToString(cpu("NumberOfCores")))
                LstCPU.Items.Add("Processeurs logiques").SubItems.Add(Convert.ToString(cpu("NumberOfLogicalProcessors")))
                LstCPU.Items.Add("Vitesse d'horloge").SubItems.Add(Convert.ToString(cpu("MaxClockSpeed")) & " MHz")
            Next
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
        End Try
    End Sub
End Class
