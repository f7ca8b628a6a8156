<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Runs the forms as the program does: shown, with their events pumped.</summary>
Friend Module Ui
    ''' <summary>A new library folder holding the given files (name, text, name, text...), set as LibraryLocation.</summary>
    Function Library(ParamArray files As String()) As String
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        For i = 0 To files.Length - 1 Step 2
            File.WriteAllText(Path.Combine(folder, files(i)), files(i + 1))
        Next
        Dialogs.Settings.LibraryLocation = folder
        Return folder
    End Function

    Function FreePort() As Integer
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        FreePort = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
    End Function

    Function Shown(Of T As Form)(form As T) As T
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Sub WaitUntil(done As Func(Of Boolean))
        Dim until = Date.Now.AddSeconds(20)
        While Not done() AndAlso Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Assert.True(done())
    End Sub

    ''' <summary>Runs an action that opens a modal dialog, closes the dialog of type T it opened, and tells whether one did.</summary>
    Function Opens(Of T As Form)(action As Action) As Boolean
        Dim seen = False
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       For Each dialog In Application.OpenForms.OfType(Of T)().ToArray()
                                           seen = True
                                           dialog.Close()
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return seen
    End Function
End Module
