Imports System.Configuration
Imports System.Drawing
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Each test runs the program's own start, as `mono SmartStudio.exe [args]` does, on a thread of its own.
''' </summary>
Public Class ProgramTests

    ''' <summary>
    ''' Starts the program, hands its main window to act once it shows, then closes that window
    ''' and waits for the program to end.
    ''' </summary>
    Private Shared Sub RunProgram(act As Action(Of Form), ParamArray args As String())
        ' Idle fires every time the program's message queue empties, so this flag makes act run
        ' only once; failure carries an exception from the program thread back to the test thread.
        Dim shown = False
        Dim failure As Exception = Nothing
        Dim onIdle As EventHandler =
            Sub(sender, e)
                If shown Then Return
                shown = True
                ' By the first idle the main window is shown, and it is the first entry in
                ' OpenForms.
                Dim main = Application.OpenForms(0)
                Try
                    act(main)
                Catch ex As Exception
                    failure = ex
                End Try
                ' Closing the main window ends the program's message loop, so the entry point
                ' returns.
                main.Close()
            End Sub
        Dim program As New Thread(
            Sub()
                AddHandler Application.Idle, onIdle
                Try
                    ' The args array is wrapped in an Object array so that it arrives as the entry
                    ' point's single parameter.
                    GetType(SmartStudio.Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {args})
                Catch ex As Exception
                    failure = ex
                End Try
                RemoveHandler Application.Idle, onIdle
            End Sub)
        ' Windows Forms needs a single-threaded apartment thread.
        program.SetApartmentState(ApartmentState.STA)
        program.Start()
        ' Join returns False after 60000 ms if the program is still running.
        Assert.True(program.Join(60000), "the program did not end when its main window closed")
        ' Rethrowing here makes a failure in act or in the program fail the test itself.
        If failure IsNot Nothing Then Throw failure
    End Sub

    <Fact>
    Public Sub StartOpensForm1WhoseWorkspaceFillsItWhenResized()
        RunProgram(Sub(main)
                       Assert.IsType(Of SmartStudio.Form1)(main)
                       Assert.StartsWith("SmartCoder", main.Text)
                       Dim workspace = main.Controls("U_Class1")
                       ' Equal bounds before and after the resize mean the workspace fills the
                       ' client area and follows its size.
                       Assert.Equal(main.ClientRectangle, workspace.Bounds)
                       main.Size = New Size(700, 500)
                       Assert.Equal(main.ClientRectangle, workspace.Bounds)
                   End Sub)
    End Sub

    <Fact>
    Public Sub StartWithDbOpensDbWhosePickerKeepsItsSizeAndPlaceWhenResized()
        RunProgram(Sub(main)
                       Assert.IsType(Of SmartStudio.DB)(main)
                       Dim picker = main.Controls("DataBasePicker1")
                       Dim before = picker.Bounds
                       main.Size = New Size(900, 700)
                       Assert.Equal(before, picker.Bounds)
                   End Sub, "DB")
    End Sub

    <Fact>
    Public Sub ClosingMainWindowEndsProgramAndSavesSettings()
        Dim saved = False
        RunProgram(Sub(main)
                       Dim settings = CType(main.GetType().Assembly.GetType("SmartStudio.My.MySettings").
                           GetProperty("Default").GetValue(Nothing), ApplicationSettingsBase)
                       ' The handler is added before the window closes, so a save made while the
                       ' program ends sets saved, which is checked once the thread has ended.
                       AddHandler settings.SettingsSaving, Sub(sender, e) saved = True
                   End Sub)
        Assert.True(saved)
    End Sub

End Class
