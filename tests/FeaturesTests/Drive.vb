' Each test shows a real form and runs its message loop, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Shows the program's own form for a test, and closes it after.</summary>
Public MustInherit Class ShownForm(Of T As {Form, New})
    Implements IDisposable

    Protected ReadOnly form As New T()

    Public Sub New()
        form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
    End Sub

End Class

''' <summary>
''' Drives a form as a user does: each call goes to the control's own handler, the one that the
''' message loop calls for a real mouse event.
''' </summary>
Friend Module Drive

    Friend Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    Function Find(ByVal form As Form, ByVal name As String) As AxSonicClickUltra
        Return CType(form.Controls.Find(name, True)(0), AxSonicClickUltra)
    End Function

    Sub Send(ByVal target As Control, ByVal handler As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(handler, Hidden).Invoke(target, New Object() {e})
    End Sub

    Sub Press(ByVal target As Control, ByVal x As Integer, ByVal y As Integer)
        Send(target, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
    End Sub

    Sub Click(ByVal target As Control)
        Press(target, target.Width \ 2, target.Height \ 2)
        Send(target, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, target.Width \ 2, target.Height \ 2, 0))
    End Sub

    Sub Paint(ByVal target As Control)
        Using bitmap As New Bitmap(target.Width, target.Height)
            target.DrawToBitmap(bitmap, target.ClientRectangle)
        End Using
    End Sub

    ''' <summary>Runs the message loop, timers included, until the condition holds or 5 s pass.</summary>
    Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim limit As Date = Date.Now.AddSeconds(5)
        Do Until condition() OrElse Date.Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return condition()
    End Function

End Module
