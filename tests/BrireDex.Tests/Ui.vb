<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the program's own default form instances the way a user would.</summary>
Friend Module Ui
    ''' <summary>
    ''' Drops the default forms of this thread and shows the main form that the program's start
    ''' (My.Application) creates.
    ''' </summary>
    Function Fresh() As ServerProbe
        Global.BrireDex.My.MyProject.Forms.About = Nothing
        Global.BrireDex.My.MyProject.Forms.ServerProbe = Nothing
        Dim start As Object = Global.BrireDex.My.MyProject.Application
        start.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(start, Nothing)
        Dim probe As ServerProbe = start.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(start)
        probe.Show()
        Application.DoEvents()
        Return probe
    End Function

    ''' <summary>
    ''' Runs act while a timer closes each modal form it opens: a message box's text is kept, any
    ''' other form is first handed to answer. Returns the message boxes' texts.
    ''' </summary>
    Function Modal(ByVal act As Action, Optional ByVal answer As Action(Of Form) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Using tick As New Timer With {.Interval = 200}
            AddHandler tick.Tick,
                Sub()
                    For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.Modal).ToList()
                        Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        If text IsNot Nothing Then
                            texts.Add(text.GetValue(f))
                        ElseIf answer IsNot Nothing Then
                            answer(f)
                        End If
                        f.Close()
                    Next
                End Sub
            tick.Start()
            act()
        End Using
        Return texts
    End Function

    ''' <summary>Raises a protected or private On... event method, as a click or a tick would.</summary>
    Sub Raise(ByVal target As Object, ByVal method As String)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub
End Module
