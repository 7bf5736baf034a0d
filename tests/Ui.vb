Imports System.Reflection

' The tests share the program's one Options instance and the AppData folder, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the real FormMain as the program does, with ApplicationData pointed at a temporary folder.
''' </summary>
Friend Module Ui

    ''' <summary>
    ''' Under Mono, ApplicationData is XDG_CONFIG_HOME; fresh gives it a new empty folder, as on a
    ''' first start.
    ''' </summary>
    Function Open(Optional fresh As Boolean = True) As FormMain
        If fresh Then Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName)
        ModuleMain.opt = New Options()
        Dim form As New FormMain()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' A file in the folder of the lists and options, built by Options as FormMain_Load builds it:
    ''' Application's names there are those of the program, not of the tests.
    ''' </summary>
    Function DataFile(name As String) As String
        Return CStr(GetType(Options).GetMethod("Options_path", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(New Options(), Nothing)).Replace("Options.json", name)
    End Function

    Function Pane(form As FormMain, name As String) As TextBox
        Return form.Controls.Find(name, True)(0)
    End Function

    Sub Click(form As FormMain, item As String)
        CType(GetType(FormMain).GetProperty(item, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), ToolStripItem).PerformClick()
    End Sub

    Sub CallPrivate(form As FormMain, method As String, ParamArray args As Object())
        GetType(FormMain).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, args)
    End Sub
End Module
