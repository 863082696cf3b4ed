Imports System.Reflection
Imports DXApplication5

' The forms are driven from one thread at a time, in the test host's own domain (xunit.runner.json): the end of the
' run unloads no test domain, which under mono may crash while finalizing the fonts left in it.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' MainForm behind the licence: Load (and so the licence check) is not raised; the tests call the
''' form's own InitializeMainForm, as Load does once the licence is valid.
''' </summary>
Public Class MainFormBehindLicence
    Inherits MainForm

    Protected Overrides Sub OnLoad(e As EventArgs)
    End Sub

    ''' <summary>
    ''' Opens the main window with the given setup as the last one used (LastSetup.txt), or with none,
    ''' so that the new default setup is written and loaded.
    ''' </summary>
    Public Shared Function Start(Optional lastSetup As String = Nothing) As MainFormBehindLicence
        Dim lastSetupFile = Path.Combine(FormatAndConstantModule.SetupFolder, "LastSetup.txt")
        If lastSetup Is Nothing Then File.Delete(lastSetupFile) Else File.WriteAllText(lastSetupFile, lastSetup & vbCrLf)
        Dim form As New MainFormBehindLicence()
        form.Show()
        CallPrivate(form, "InitializeMainForm")
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Calls a private member of a form of the program, the way its own code does.</summary>
    Public Shared Function CallPrivate(target As Object, name As String, ParamArray args As Object()) As Object
        Dim t As Type = target.GetType()
        Do
            Dim m = t.GetMethod(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
            If m IsNot Nothing Then Return m.Invoke(target, args)
            t = t.BaseType
        Loop While t IsNot Nothing
        Throw New MissingMethodException(target.GetType().Name, name)
    End Function

    ''' <summary>A control of a form of the program, by its designer name (the designer's Friend fields).</summary>
    Public Shared Function Ctl(Of T)(form As Object, name As String) As T
        Return CType(form.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(form), T)
    End Function

    ''' <summary>Reads a private field of a form of the program.</summary>
    Public Shared Function Field(target As Object, name As String) As Object
        Dim t As Type = target.GetType()
        Do
            Dim f = t.GetField(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
            If f IsNot Nothing Then Return f.GetValue(target)
            t = t.BaseType
        Loop While t IsNot Nothing
        Throw New MissingFieldException(target.GetType().Name, name)
    End Function
End Class

''' <summary>
''' Disposes every window a test left open (the program shows some on their own), so that none outlives its test,
''' and finalizes what it dropped, so that the run's memory stays low.
''' </summary>
Public Class ClosesItsWindowsAttribute
    Inherits Xunit.Sdk.BeforeAfterTestAttribute

    Public Overrides Sub After(methodUnderTest As MethodInfo)
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
        Application.DoEvents()
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub
End Class
