''' <summary>
''' Working folders and button clicks for the form tests, as a user starts and presses them.
''' </summary>
Module FormRun
    ''' <summary>The stand-in kit: stubs/ with its Setup folders.</summary>
    Function StubsFolder() As String
        Return Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs"))
    End Function

    ''' <summary>A new folder that holds only an empty Setup\AccessRuntime.</summary>
    Function RuntimeOnlyFolder() As String
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(folder, "Setup", "AccessRuntime"))
        Return folder
    End Function

    ''' <summary>
    ''' Presses the button and returns the title of the error box it shows (closed by a timer), or
    ''' Nothing when no box came up.
    ''' </summary>
    Function Press(form As Form, button As String) As String
        Dim title As String = Nothing
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToList()
                    title = box.Text
                    box.Close()
                Next
            End Sub
        closer.Start()
        CType(form.Controls(button), Button).PerformClick()
        closer.Dispose()
        Return title
    End Function

    Function Shown(formType As Type, folder As String) As Form
        Environment.CurrentDirectory = folder
        Dim form = CType(Activator.CreateInstance(formType), Form)
        form.Show()
        Return form
    End Function
End Module
