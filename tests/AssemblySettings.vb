Imports System.Reflection

' The forms are shared default instances, so the tests run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
<Assembly: ProgramFolder>

''' <summary>
''' The forms find their data files as BaseDirectory followed by the file name, as the program's
''' own folder always ends with a separator. The runner makes the tests' domain with a folder
''' that does not, so this gives it one before each test.
''' </summary>
<AttributeUsage(AttributeTargets.Assembly)>
Public Class ProgramFolderAttribute
    Inherits Xunit.Sdk.BeforeAfterTestAttribute

    Public Overrides Sub Before(methodUnderTest As MethodInfo)
        Dim folder = AppDomain.CurrentDomain.BaseDirectory
        If Not folder.EndsWith(IO.Path.DirectorySeparatorChar) Then
            Dim setup = GetType(AppDomain).GetProperty("SetupInformationNoCopy", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(AppDomain.CurrentDomain)
            CType(setup, AppDomainSetup).ApplicationBase = folder & IO.Path.DirectorySeparatorChar
        End If
    End Sub
End Class
