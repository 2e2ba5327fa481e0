''' <summary>
''' Runs Form1 only when this process creates the named mutex, so a second copy finds it already
''' created and exits at once.
''' </summary>
Module MainModule
    <STAThread()> _
    Public Sub Main()
        Dim MutexName As String = "688B88DD-15F6-4793-A73D-3F3A20F10250"

        Dim gotMutex As Boolean
        Dim m As New System.Threading.Mutex(True, MutexName, gotMutex)

        Try
            If Not gotMutex Then
                Exit Sub
            End If

            System.Windows.Forms.Application.Run(New Form1)
        Finally
            m.Close()
        End Try

    End Sub

End Module
