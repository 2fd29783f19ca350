Imports System.Reflection
Imports System.Runtime.ExceptionServices

' One form at a time: Windows Forms under Mono wants its controls made and used in turn.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Makes Form1 as the program does, with the settings kept apart from the user's own.</summary>
Friend Module Harness

    Sub New()
        Dim folder = Path.Combine(Path.GetTempPath(), "zendarel-tests")
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", folder)
    End Sub

    ''' <summary>A new Form1, shown, so that its Load has run.</summary>
    Function ShowForm1() As ZENDAREL.Form1
        Dim form As New ZENDAREL.Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Runs the click and closes the message box it shows; tells whether one was shown.</summary>
    Function ClosesAMessageBox(click As Action) As Boolean
        Dim shown = False
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick, Sub()
                                        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToArray()
                                            shown = True
                                            box.Close()
                                        Next
                                    End Sub
            closer.Start()
            click()
        End Using
        Return shown
    End Function

    ReadOnly Property Settings As ZENDAREL.My.MySettings
        Get
            Return ZENDAREL.My.MySettings.Default
        End Get
    End Property

    ''' <summary>Calls a protected or private member, as the framework does when it raises an event.</summary>
    Function CallHidden(target As Object, name As String, ParamArray args As Object()) As Object
        Try
            Return target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, args)
        Catch ex As TargetInvocationException
            ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
            Return Nothing
        End Try
    End Function
End Module
