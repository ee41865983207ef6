Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the game's forms as a user would, through their default instances.</summary>
Module UI
    Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>Runs a test on a new thread, which My.Forms gives new default instances, as at a new start.</summary>
    Sub Run(test As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Thread(Sub()
                                     Try
                                         test()
                                     Catch ex As Exception
                                         failure = ex
                                     End Try
                                     For Each f In Application.OpenForms.Cast(Of Form)().ToArray()
                                         f.Dispose()
                                     Next
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>The main menu's NEW GAME.</summary>
    Function NewGame() As Form1
        MyProject.Forms.Form2.Show()
        ClickLink(MyProject.Forms.Form2.LinkLabel1)
        Return MyProject.Forms.Form1
    End Function

    Sub Tick(timer As System.Windows.Forms.Timer, Optional times As Integer = 1)
        For i = 1 To times
            GetType(System.Windows.Forms.Timer).GetMethod("OnTick", Hidden).Invoke(timer, {EventArgs.Empty})
        Next
    End Sub

    Sub ClickLink(link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Hidden).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", Hidden).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Runs an action that opens a modal box, answers it with OK, and returns its message.</summary>
    Function AnswerModal(action As Action) As String
        Dim message As String = Nothing
        Dim answer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler answer.Tick, Sub()
                                    Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                    If box Is Nothing Then Return
                                    answer.Stop()
                                    Dim text = box.GetType().GetField("msgbox_text", Hidden)
                                    message = If(text Is Nothing, box.Text, CStr(text.GetValue(box)))
                                    box.DialogResult = DialogResult.OK
                                End Sub
        answer.Start()
        action()
        answer.Dispose()
        Return message
    End Function

    ''' <summary>A file that the game writes in its own folder.</summary>
    Function GameFile(name As String) As String
        Return IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Form1).Assembly.Location), name)
    End Function
End Module
