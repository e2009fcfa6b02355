Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts each test from the settings' defaults, with Screenshotpath in a new temporary folder and
''' new default form instances, and drives controls through their own On... methods so that the
''' program's WithEvents handlers run.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected ReadOnly Shots As String = Path.Combine(Path.GetTempPath(), "lorlerio-" & Guid.NewGuid().ToString("N")) & "/"

    Friend Shared ReadOnly Property Settings As Lorlerio.My.MySettings
        Get
            Return Lorlerio.My.MySettings.Default
        End Get
    End Property

    Friend Shared ReadOnly Property Forms As Lorlerio.My.MyProject.MyForms
        Get
            Return Lorlerio.My.MyProject.Forms
        End Get
    End Property

    Protected Sub New()
        Settings.Reset()
        Settings.Screenshotpath = Shots
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.frmSettings = Nothing
        Forms.frmBrowser = Nothing
        Forms.frmWorldMap = Nothing
        Forms.frmMain = Nothing
        Lorlerio.modLogic.screenshotwaiting = False
        If Directory.Exists(Shots) Then Directory.Delete(Shots, True)
    End Sub

    Protected Shared Sub Raise(target As Object, method As String, e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

    Protected Shared Sub Click(control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    Protected Shared Sub Tick(timer As Timer)
        Raise(timer, "OnTick", EventArgs.Empty)
    End Sub

    Protected Shared Sub Press(control As Control, Optional button As MouseButtons = MouseButtons.Left)
        Raise(control, "OnMouseDown", New MouseEventArgs(button, 1, 1, 1, 0))
    End Sub

    ''' <summary>Mouse down on the form, a move by (dx, dy) with the cursor, and mouse up.</summary>
    Protected Shared Sub Drag(form As Form, dx As Integer, dy As Integer)
        Cursor.Position = New Point(form.Left + 5, form.Top + 20)
        Press(form)
        Cursor.Position = New Point(form.Left + 5 + dx, form.Top + 20 + dy)
        Raise(form, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 5 + dx, 20 + dy, 0))
        Raise(form, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5 + dx, 20 + dy, 0))
    End Sub

    Protected Function Saved() As String()
        If Not Directory.Exists(Shots) Then Return {}
        Dim names = Directory.GetFiles(Shots).Select(Function(f) Path.GetFileName(f)).ToArray()
        Array.Sort(names)
        Return names
    End Function
End Class
