Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers: a fresh user profile for the program's per-user folders, the program's shipped
''' folders beside the test host (Application.StartupPath, where the program looks for them), and
''' calls of the forms' private handlers.
''' </summary>
Module TestEnv

    ' The program's shared state (the fields of its modules) as a new process has it: each test
    ' begins from there, as each run of the program does.
    Private ReadOnly oFresh As Dictionary(Of FieldInfo, Object) = Snapshot()

    Private Function Snapshot() As Dictionary(Of FieldInfo, Object)
        Dim oFields As New Dictionary(Of FieldInfo, Object)
        For Each oType As Type In {GetType(mdl_cbc_dim), GetType(Module1), GetType(mdl_cbc_io)}
            For Each oField As FieldInfo In oType.GetFields(BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic)
                If Not oField.IsLiteral And Not oField.IsInitOnly Then oFields(oField) = Copy(oField.GetValue(Nothing))
            Next
        Next
        Return oFields
    End Function

    Private Function Copy(ByVal oValue As Object) As Object
        Return If(TypeOf oValue Is Array, DirectCast(oValue, Array).Clone(), oValue)
    End Function

    Public Function NewProfile() As String
        For Each oField As KeyValuePair(Of FieldInfo, Object) In oFresh
            oField.Key.SetValue(Nothing, Copy(oField.Value))
        Next
        Dim sDir As String = Path.Combine(Path.GetTempPath(), "cbc_test_" & Guid.NewGuid.ToString("N"))
        sAppDataFolder = sDir & "/cbc" : sUserDataFolder = sDir & "/cbc/data"
        For Each sFolder As String In {"ini", "data", "lang", "gfx", "docs"}
            FileIO.FileSystem.CopyDirectory(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, sFolder), Path.Combine(Application.StartupPath, sFolder), True)
        Next
        Directory.CreateDirectory(sDir)
        Return sDir
    End Function

    ''' <summary>The main form's Load as the program runs it (the intro closes itself after 4 s).</summary>
    Public Function Start() As frm_cbc_main
        Global.telrato.My.MyProject.Forms.frm_cbc_main = Nothing
        Dim frm As frm_cbc_main = Global.telrato.My.MyProject.Forms.frm_cbc_main
        frm.Show()
        Return frm
    End Function

    Public Function Invoke(ByVal oTarget As Object, ByVal sMethod As String, ByVal ParamArray oArgs() As Object) As Object
        Return oTarget.GetType.GetMethod(sMethod, BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).Invoke(oTarget, oArgs)
    End Function

    Public Sub Click(ByVal oForm As Object, ByVal sHandler As String)
        Invoke(oForm, sHandler, Nothing, EventArgs.Empty)
    End Sub

End Module

''' <summary>One start of the program with a fresh profile, shared by the tests of a class.</summary>
Public Class StartedProgram
    Implements IDisposable
    Public ReadOnly Main As frm_cbc_main

    Public Sub New()
        NewProfile()
        Main = Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Dispose()
    End Sub
End Class
