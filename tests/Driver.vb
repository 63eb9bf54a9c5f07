Imports System.IO
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives Form1 as a user would: a scratch working directory with stubs/ first on PATH, the
''' form run as the program runs it, and message boxes answered.
''' </summary>
Module Driver

    Public ReadOnly Stubs As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location), "..", "..", "..", "..", "stubs"))

    ''' <summary>Makes a new empty working directory and puts stubs/ first on PATH.</summary>
    Public Sub Scratch()
        Dim folder = Path.Combine(Path.GetTempPath(), "supreme-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        If Not Environment.GetEnvironmentVariable("PATH").StartsWith(Stubs & ":") Then
            Environment.SetEnvironmentVariable("PATH", Stubs & ":" & Environment.GetEnvironmentVariable("PATH"))
        End If
    End Sub

    ''' <summary>
    ''' Runs a new Form1 as the program does, with Application.Run, does the steps once its clock
    ''' has run, then closes it; a failed step fails the test.
    ''' </summary>
    Public Sub Run(ByVal steps As Action(Of Form1))
        Dim form As New Form1()
        Dim failure As Exception = Nothing
        Dim start As New System.Windows.Forms.Timer With {.Interval = 300}
        AddHandler start.Tick, Sub()
                                   start.Dispose()
                                   Try
                                       steps(form)
                                   Catch ex As Exception
                                       failure = ex
                                   End Try
                                   form.Close()
                               End Sub
        start.Start()
        Application.Run(form)
        form.Dispose()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Runs the message loop for the given milliseconds, or until done says True.</summary>
    Public Sub Pump(ByVal milliseconds As Integer, Optional ByVal done As Func(Of Boolean) = Nothing)
        Dim ends = Date.Now.AddMilliseconds(milliseconds)
        While Date.Now < ends AndAlso (done Is Nothing OrElse Not done())
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Runs action, answers the message box it shows, and returns the box's caption.</summary>
    Public Function Answer(ByVal reply As DialogResult, ByVal action As Action) As String
        Dim caption As String = Nothing
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms
                                       If box.Modal Then
                                           timer.Stop()
                                           caption = box.Text
                                           box.DialogResult = reply
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return caption
    End Function

    ''' <summary>Sets the target day and time of the form.</summary>
    Public Sub Target(ByVal form As Form1, ByVal moment As Date)
        form.nudDay.Value = moment.Day
        form.nudHour.Value = moment.Hour
        form.nudMin.Value = moment.Minute
        form.nudSec.Value = moment.Second
        Pump(100)
    End Sub

    ''' <summary>The lines a stub logged in the working directory, none when it wasn't called.</summary>
    Public Function Logged(ByVal stub As String) As String()
        Dim file = stub & ".log"
        Return If(IO.File.Exists(file), IO.File.ReadAllLines(file), New String() {})
    End Function
End Module
