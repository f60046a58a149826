Public Class CodesTests

    <Fact>
    Public Sub WithoutAConnectionTheRunAsksForTheSetup()
        Dim log As String = New ProgramRun("003_SageToCyraNorRemoteCodes").Run("SageToCyraNorRemoteCodes.exe", "Log_Codes_")
        Assert.Contains("Sage-to-CyraNor Integration not initiliazed. Please run SageToCyraNorRemoteSetup.exe in the root installation folder.", log)
    End Sub

End Class
