''' <summary>
''' Working folders and button clicks for the form tests, as a user starts and presses them.
''' </summary>
Module FormRun
    ''' <summary>The program's folder, where the test build puts the Setup folders of stubs/.</summary>
    Function ProgramFolder() As String
        Return Path.GetDirectoryName(GetType(frmStart).Assembly.Location)
    End Function

    ''' <summary>Runs the test with only an empty Setup\AccessRuntime beside the program.</summary>
    Sub WithRuntimeOnly(test As Action)
        Dim setup = Path.Combine(ProgramFolder(), "Setup")
        Directory.Move(setup, setup & ".aside")
        Try
            Directory.CreateDirectory(Path.Combine(setup, "AccessRuntime"))
            test()
        Finally
            Directory.Delete(setup, True)
            Directory.Move(setup & ".aside", setup)
        End Try
    End Sub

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

    ''' <summary>Shows the form with a working folder other than the program's, as a shortcut may set it.</summary>
    Function Shown(formType As Type) As Form
        Environment.CurrentDirectory = Path.GetTempPath()
        Dim form = CType(Activator.CreateInstance(formType), Form)
        form.Show()
        Return form
    End Function
End Module
