Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports Xunit.Abstractions
Imports Xunit.Sdk

''' <summary>
''' The program as its users start it: Sub Main on a thread of its own, started from a folder
''' whose parent holds the test's own Dat\GpIoMon.ini, so the tracked Dat is never written.
''' Everything the tests do to the window or the module's state runs on that thread.
''' </summary>
Public Class RunningProgram
    Public Const SavedTop As Integer = 120
    Public Const SavedLeft As Integer = 140
    Public Const SavedBlock As Integer = &H20

    Friend ReadOnly Form As frmGpioMain

    Public Sub New()
        Dim top As String = Path.Combine(Path.GetTempPath(), "UsbGPIOM.Tests." & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(top, "Dat"))
        Directory.CreateDirectory(Path.Combine(top, "run"))
        File.WriteAllText(Path.Combine(top, "Dat", "GpIoMon.ini"), $"{SavedTop},{SavedLeft},{SavedBlock},0" & vbCrLf)
        Directory.SetCurrentDirectory(Path.Combine(top, "run"))

        Dim mainThread As New Thread(AddressOf UsbGpiomMain.Main) With {.IsBackground = True}
        mainThread.SetApartmentState(ApartmentState.STA)
        mainThread.Start()
        ' Until the window has its handle, Mono runs an Invoke on the caller's thread.
        If Not WaitFor(Function() Application.OpenForms.Count > 0 AndAlso Application.OpenForms(0).IsHandleCreated, 30) Then Throw New TimeoutException("The window did not open.")
        Form = CType(Application.OpenForms(0), frmGpioMain)
        ' The start is over only when an Invoke is answered from Main's own loop, past Show and the saved position.
        If Not WaitFor(Function() OnForm(AddressOf InMainLoop)) Then Throw New TimeoutException("Sub Main did not reach its loop.")
    End Sub

    Private Shared Function InMainLoop() As Boolean
        Dim callers As List(Of MethodBase) = New StackTrace().GetFrames().Select(Function(f) f.GetMethod()).ToList()
        Dim pump As Integer = callers.FindLastIndex(Function(m) m.Name = "DoEvents")
        Return pump >= 0 AndAlso callers(pump + 1).DeclaringType Is GetType(UsbGpiomMain)
    End Function

    Public Sub OnForm(ByVal action As Action)
        Form.Invoke(action)
    End Sub

    Public Function OnForm(Of T)(ByVal func As Func(Of T)) As T
        Return CType(Form.Invoke(func), T)
    End Function

    Public Shared Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 5) As Boolean
        Dim deadline As Date = Date.Now.AddSeconds(seconds)
        Do Until condition()
            If Date.Now > deadline Then Return False
            Thread.Sleep(20)
        Loop
        Return True
    End Function
End Class

''' <summary>Runs a class's tests in the order they are written: they share one window.</summary>
Public Class DeclarationOrderer
    Implements ITestCaseOrderer

    Public Function OrderTestCases(Of TTestCase As ITestCase)(ByVal testCases As IEnumerable(Of TTestCase)) As IEnumerable(Of TTestCase) Implements ITestCaseOrderer.OrderTestCases
        Return testCases.OrderBy(Function(c) CType(c.TestMethod.Method, IReflectionMethodInfo).MethodInfo.MetadataToken)
    End Function
End Class
