''' <summary>
''' Libération de la mémoire (appelée à l'activation et à la désactivation des fenêtres).
''' </summary>
Module Reduce_RAM_Memory

    Private Declare Function SetProcessWorkingSetSize Lib "kernel32.dll" (ByVal hProcess As IntPtr, ByVal dwMinimumWorkingSetSize As IntPtr, ByVal dwMaximumWorkingSetSize As IntPtr) As Boolean

    ''' <summary>
    ''' Ramasse-miettes, puis, sous Windows seulement, réduction de l'ensemble de travail du processus.
    ''' </summary>
    Public Sub SaveMemory()
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()
        ' kernel32 n'existe que sous Windows : ailleurs (Mono sous Linux) on s'arrête au ramasse-miettes.
        If Environment.OSVersion.Platform = PlatformID.Win32NT Then
            Using p As Process = Process.GetCurrentProcess()
                SetProcessWorkingSetSize(p.Handle, New IntPtr(-1), New IntPtr(-1))
            End Using
        End If
    End Sub

End Module
