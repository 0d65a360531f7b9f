Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test steps on one UI thread, the one whose default MainForm the program's modules use,
''' with that window loaded and shown.
''' </summary>
Friend Module Window
    Public Form As MainForm
    Private StartColours As Color()
    Private Opened As ManualResetEventSlim
    Private Failure As Exception

    Public Sub Run(ByVal Steps As Action)
        SyncLock GetType(Window)
            If Opened Is Nothing Then
                Opened = New ManualResetEventSlim()
                Dim UiThread As New Thread(Sub()
                                               Try
                                                   Form = Magick_Lab.My.MyProject.Forms.MainForm
                                                   AddHandler Form.Shown, Sub()
                                                                              StartColours = {Form.WaterButton.BackColor, Form.FireButton.BackColor, Form.EarthButton.BackColor, Form.AirButton.BackColor, Form.SpiritButton.BackColor}
                                                                              Opened.Set()
                                                                          End Sub
                                                   Application.Run(Form)
                                               Catch ex As Exception
                                                   Failure = ex
                                                   Opened.Set()
                                               End Try
                                           End Sub)
                UiThread.SetApartmentState(ApartmentState.STA)
                UiThread.IsBackground = True
                UiThread.Start()
                Opened.Wait(60000)
            End If
            ' The window is opened once: a later test fails at once with the first one's reason.
            If Not Opened.IsSet Then Throw New TimeoutException("MainForm did not open")
            If Failure IsNot Nothing Then Throw New InvalidOperationException("MainForm did not open", Failure)
        End SyncLock
        Form.Invoke(Steps)
    End Sub

    ''' <summary>
    ''' Lets the UI thread run, timers and dialogs included, until Condition holds there.
    ''' </summary>
    Public Sub WaitFor(ByVal Condition As Func(Of Boolean))
        Dim Done = False
        For Tries = 1 To 1200
            Run(Sub() Done = Condition())
            If Done Then Return
            Thread.Sleep(50)
        Next
        Throw New TimeoutException()
    End Sub

    ''' <summary>
    ''' Brings the board back to its start: all tablets, in the colours they opened with, no
    ''' animation.
    ''' </summary>
    Public Sub Restore()
        Form.AnimationTimer.Stop()
        Form.Zoom.Value = 8
        Water(StartColours(0))
        Fire(StartColours(1))
        Earth(StartColours(2))
        Air(StartColours(3))
        Spirit(StartColours(4))
    End Sub

    ''' <summary>
    ''' Clicks a control as the mouse does.
    ''' </summary>
    Public Sub Click(ByVal Target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
    End Sub
End Module

''' <summary>
''' A test on the window, which is left as it opened.
''' </summary>
Public MustInherit Class WindowTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Window.Run(AddressOf Window.Restore)
    End Sub
End Class
