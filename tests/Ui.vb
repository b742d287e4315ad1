' Forms on several threads at once are not safe under Mono.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs SMR as a user does: through its own Main, in a window, answering its message boxes.
''' </summary>
Public Module Ui

    ''' <summary>
    ''' Makes a new folder both the working folder and the home; under Mono LocalApplicationData,
    ''' ApplicationData and Desktop are then its local, roaming and Desktop folders.
    ''' </summary>
    Public Function NewHome() As String
        Dim home = Path.Combine(Path.GetTempPath(), "smr-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(home & "/roaming")
        File.WriteAllText(home & "/roaming/user-dirs.dirs", "XDG_DESKTOP_DIR=""" & home & "/Desktop""")
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", home & "/local")
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", home & "/roaming")
        Environment.CurrentDirectory = home
        Return home
    End Function

    ''' <summary>
    ''' Starts SMR through its Main and, once the main window shows, hands it to steps, then closes every
    ''' window. Each message box is answered with the next of answers (Cancel past their end); returns
    ''' their texts in turn.
    ''' </summary>
    Public Function RunProgram(answers As DialogResult(), steps As Action(Of Form)) As List(Of String)
        Dim texts As New List(Of String), boxes As New List(Of Form), failure As Exception = Nothing
        Dim deadline = Date.Now.AddSeconds(20)
        Dim answerer As New Timer With {.Interval = 100}, stepper As New Timer With {.Interval = 200}
        AddHandler answerer.Tick,
            Sub()
                For Each box In OpenForms().Where(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso Not boxes.Contains(f))
                    boxes.Add(box)
                    texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                    box.DialogResult = If(texts.Count > answers.Length, DialogResult.Cancel, answers(texts.Count - 1))
                Next
            End Sub
        AddHandler stepper.Tick,
            Sub()
                Dim main = OpenForms().FirstOrDefault(Function(f) f.Name = "frmMain" AndAlso f.Visible)
                If main Is Nothing AndAlso Date.Now < deadline Then Return
                stepper.Stop()
                Try
                    If main Is Nothing Then Throw New TimeoutException("SMR neither showed its main window nor ended")
                    steps(main)
                Catch ex As Exception
                    failure = ex
                End Try
                For Each form In OpenForms().AsEnumerable().Reverse()
                    form.Close()
                Next
            End Sub
        answerer.Start()
        stepper.Start()
        GetType(frmMain).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        answerer.Dispose()
        stepper.Dispose()
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
        Return texts
    End Function

    ''' <summary>
    ''' The open forms; a main window that Application.Exit closed while loading stays listed, disposed.
    ''' </summary>
    Private Function OpenForms() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form)().Where(Function(f) Not f.IsDisposed).ToList()
    End Function

    Public Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>
    ''' Presses the main window's Scan button and returns the status window it opens.
    ''' </summary>
    Public Function Scan(main As Form) As Form
        Find(Of Button)(main, "btnScan").PerformClick()
        Return Application.OpenForms("frmStatus")
    End Function
End Module
