Imports System.Reflection

''' <summary>
''' Drives the program's forms as a person would: private handlers are called by reflection, and
''' modal windows are answered by a Script run from Windows Forms timers.
''' </summary>
Module TestHelp
    Private Const AnyMember As BindingFlags = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public

    ''' <summary>Calls a form's event handler with (sender, e); the sender is the form unless given.</summary>
    Sub Raise(ByVal target As Object, ByVal handler As String, Optional ByVal e As EventArgs = Nothing, Optional ByVal sender As Object = Nothing)
        Dim myMethod As MethodInfo = target.GetType().GetMethod(handler, AnyMember)
        Try
            myMethod.Invoke(target, If(myMethod.GetParameters().Length = 0, Nothing, New Object() {If(sender, target), If(e, EventArgs.Empty)}))
        Catch ex As TargetInvocationException
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub

    Function Field(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetField(name, AnyMember).GetValue(target)
    End Function

    Function Mouse(ByVal x As Integer, ByVal y As Integer) As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)
    End Function

    Function Key(ByVal k As Keys) As KeyEventArgs
        Return New KeyEventArgs(k)
    End Function

    ''' <summary>The open form of this type, or Nothing.</summary>
    Function Open(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

    ''' <summary>
    ''' A script for a menu that mainmenu_Load brings up: the licence dialog is answered and the
    ''' script goes on once Load has gone on past it to the colour map (the dialog's modal loop can
    ''' run timers for a while after the dialog is gone).
    ''' </summary>
    Function MenuScript(ByVal menu As mainmenu) As Script
        Return New Script().Wait(Function() Open(Of splash1b)() IsNot Nothing).Act(Sub() Open(Of splash1b)().cmdRefgister.PerformClick()) _
            .Wait(Function() menu.Visible AndAlso Open(Of splash1b)() Is Nothing AndAlso Field(menu, "myColRef") IsNot Nothing)
    End Function

    ''' <summary>Runs the script while the form is shown as a modal dialog.</summary>
    Sub Run(ByVal myForm As Form, ByVal myScript As Script)
        myScript.Start()
        myForm.ShowDialog()
        myScript.Check()
    End Sub
End Module

''' <summary>
''' Steps that run one after another, each from its own timer: a step that opens a modal window
''' leaves the following steps running inside it. A failing step, an exception in the message loop,
''' or a script still running after a minute, closes every open window, each second until Check
''' rethrows the failure.
''' </summary>
Class Script
    Private ReadOnly mySteps As New List(Of Object)
    Private myFailure As Exception
    Private ReadOnly myWatchdog As New Timer With {.Interval = 60000}
    Private myDone As Boolean
    Private myStep As Integer
    ' a fault in painting or another message reaches the script instead of ending the program
    Private ReadOnly myThreadException As Threading.ThreadExceptionEventHandler = Sub(s, e) Fail(e.Exception)

    Function Wait(ByVal condition As Func(Of Boolean)) As Script
        mySteps.Add(condition)
        Return Me
    End Function

    Function Act(ByVal action As Action) As Script
        mySteps.Add(action)
        Return Me
    End Function

    ''' <summary>
    ''' A step that runs while a pop-up of this type waits out its time: it reads the screen at the
    ''' pop-up's centre until that shows the pop-up's (solid) bitmap or the pop-up has gone, and fails
    ''' unless it showed it.
    ''' </summary>
    Function SeesPopup(Of T As PerPixelAlphaForm)() As Script
        Dim myOpened, mySeen As Boolean
        Wait(Function()
                 Dim myPopup As T = Open(Of T)()
                 If myPopup Is Nothing Then Return myOpened
                 myOpened = True
                 Dim myBitmap As Bitmap = CType(myPopup.BackgroundImage, Bitmap)
                 Using myScreen As New Bitmap(1, 1)
                     Using g As Graphics = Graphics.FromImage(myScreen)
                         g.CopyFromScreen(myPopup.Left + myPopup.Width \ 2, myPopup.Top + myPopup.Height \ 2, 0, 0, New Size(1, 1))
                     End Using
                     mySeen = myScreen.GetPixel(0, 0).ToArgb() = myBitmap.GetPixel(myBitmap.Width \ 2, myBitmap.Height \ 2).ToArgb()
                 End Using
                 Return mySeen
             End Function)
        Return Act(Sub() Assert.True(mySeen, GetType(T).Name & " was not seen on screen"))
    End Function

    Sub Start()
        AddHandler myWatchdog.Tick, Sub() Fail(New TimeoutException("script step " & myStep & " did not finish; open: " & String.Join(",", Application.OpenForms.Cast(Of Form)().Select(Function(f) f.Name & "/" & f.Visible & "/" & f.Opacity))))
        myWatchdog.Start()
        AddHandler Application.ThreadException, myThreadException
        StartStep(0)
    End Sub

    Private Sub StartStep(ByVal k As Integer)
        If k >= mySteps.Count Then
            myDone = True
            Exit Sub
        End If
        myStep = k
        Dim t As New Timer With {.Interval = 30}
        AddHandler t.Tick, Sub()
                               Try
                                   If TypeOf mySteps(k) Is Action Then
                                       t.Stop()
                                       StartStep(k + 1)
                                       CType(mySteps(k), Action)()
                                   ElseIf CType(mySteps(k), Func(Of Boolean))() Then
                                       t.Stop()
                                       StartStep(k + 1)
                                   End If
                               Catch ex As Exception
                                   t.Stop()
                                   Fail(ex)
                               End Try
                           End Sub
        t.Start()
    End Sub

    Private Sub Fail(ByVal ex As Exception)
        myWatchdog.Interval = 1000
        If myFailure Is Nothing Then myFailure = ex
        For Each f As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToList()
            f.Close()
        Next
    End Sub

    Sub Check()
        myWatchdog.Stop()
        RemoveHandler Application.ThreadException, myThreadException
        If myFailure IsNot Nothing Then Throw New Exception("script failed: " & myFailure.Message, myFailure)
        If Not myDone Then Throw New Exception("the window closed before the script ended")
    End Sub
End Class
