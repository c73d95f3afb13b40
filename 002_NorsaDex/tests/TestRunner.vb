Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Threading

''' <summary>
''' The test programs' runner: runs every Public Shared Sub of the modules whose names end in
''' "Tests", prints a line for each and then "N passed, N failed", and exits non-zero on a failure.
''' </summary>
Public Module TestRunner
    <STAThread>
    Public Sub Main()
        Dim passed = 0, failed = 0
        For Each t In Assembly.GetEntryAssembly().GetTypes().Where(Function(x) x.Name.EndsWith("Tests"))
            For Each m In t.GetMethods(BindingFlags.Public Or BindingFlags.Static Or BindingFlags.DeclaredOnly)
                Try
                    m.Invoke(Nothing, Nothing)
                    passed += 1
                    Console.WriteLine("ok     " & t.Name & "." & m.Name)
                Catch ex As TargetInvocationException
                    failed += 1
                    Console.WriteLine("FAILED " & t.Name & "." & m.Name & ": " & ex.InnerException.ToString())
                End Try
                For Each f In Application.OpenForms.Cast(Of Form).ToList()
                    f.Dispose()
                Next
            Next
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Environment.Exit(If(failed = 0, 0, 1))
    End Sub

    Public Sub Check(condition As Boolean, what As String)
        If Not condition Then Throw New Exception(what)
    End Sub

    Public Sub Same(expected As Object, actual As Object, what As String)
        If Not Object.Equals(expected, actual) Then Throw New Exception(what & ": expected " & CStr(expected) & ", got " & CStr(actual))
    End Sub

    ''' <summary>
    ''' Runs the forms' message loop until the condition holds, for five seconds at most.
    ''' </summary>
    Public Function WaitFor(condition As Func(Of Boolean)) As Boolean
        Dim until = DateTime.Now.AddSeconds(5)
        Do
            Application.DoEvents()
            If condition() Then Return True
            Thread.Sleep(10)
        Loop While DateTime.Now < until
        Return False
    End Function

    ''' <summary>
    ''' What a program's start does: My.Application creates the main form, which is then shown.
    ''' </summary>
    Public Function StartedMainForm(app As WindowsFormsApplicationBase) As Form
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim form = CType(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app), Form)
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' A user's click on a checkbox: it toggles and raises Click.
    ''' </summary>
    Public Sub ClickOn(box As CheckBox)
        GetType(CheckBox).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' A DeviceServer checking every 20 ms on the Windows HID stand-in's boards, as
    ''' NORSADEX_HID_BOARDS names them.
    ''' </summary>
    Public Function StartServer(boards As String) As DeviceServer
        Environment.SetEnvironmentVariable("NORSADEX_HID_BOARDS", boards)
        Dim server As New DeviceServer With {.ReadAllDevicesInterval = 20}
        server.Start()
        Return server
    End Function

    Public Function Find(Of T As Control)(parent As Control, name As String) As T
        Return CType(parent.Controls.Find(name, True).Single(), T)
    End Function
End Module
