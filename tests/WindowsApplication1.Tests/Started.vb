Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports System.Windows.Forms
Imports WindowsApplication1

' Starts Form1 as the program does (My.MyApplication's main form) with the XComm stand-in
' scripted through XCOMM_SCRIPT, captures what the stand-in prints, and pumps the form's messages.
Friend NotInheritable Class Started
    Implements IDisposable

    Private ReadOnly Output As New StringWriter()
    Private ReadOnly SavedOut As TextWriter = Console.Out
    Private ReadOnly ScriptFile As String = Path.GetTempFileName()
    Public ReadOnly Form As Form1

    ' The program's own start, short of running its message loop.
    Private NotInheritable Class Start
        Inherits Global.WindowsApplication1.My.MyApplication

        Public Function CreateMainForm() As Form1
            OnCreateMainForm()
            Return DirectCast(MainForm, Form1)
        End Function
    End Class

    Public Sub New(ParamArray Script As String())
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        File.WriteAllLines(ScriptFile, Script)
        Environment.SetEnvironmentVariable("XCOMM_SCRIPT", ScriptFile)
        Console.SetOut(Output)
        Form = New Start().CreateMainForm()
        Form.Show()
    End Sub

    ' The lines printed since the last Clear.
    Public Function Lines() As String()
        Return Output.ToString().Split(New String() {Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Public Sub Clear()
        Output.GetStringBuilder().Clear()
    End Sub

    ' Pumps messages until Done holds or 20 seconds have passed; returns Done.
    Public Function Until(Done As Func(Of Boolean)) As Boolean
        Dim Limit As Date = Date.Now.AddSeconds(20)
        Do Until Done() OrElse Date.Now > Limit
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Return Done()
    End Function

    ' Pumps until ListBox1 holds Count lines, and returns them.
    Public Function ListLines(Count As Integer) As String()
        Until(Function() Form.ListBox1.Items.Count >= Count)
        Return Form.ListBox1.Items.Cast(Of String)().ToArray()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        Console.SetOut(SavedOut)
        Environment.SetEnvironmentVariable("XCOMM_SCRIPT", Nothing)
        File.Delete(ScriptFile)
    End Sub
End Class
