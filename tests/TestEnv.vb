Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers: a fresh user profile for the program's per-user folders, the program's shipped
''' folders beside the test host (Application.StartupPath, where the program looks for them), and
''' calls of the forms' private handlers.
''' </summary>
Module TestEnv

    Public Function NewProfile() As String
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
