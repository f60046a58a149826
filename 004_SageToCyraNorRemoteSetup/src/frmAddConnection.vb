' Adds a named connection by creating a registry key under HKEY_LOCAL_MACHINE at both the native
' and the Wow6432Node path, each filled with the same set of empty string values. OK rejects a
' blank name and refuses a name whose key exists at either path, leaving the dialog open.
' Otherwise it writes both keys and disposes the dialog, as Cancel does without writing anything.
Imports Microsoft.Win32

Public Class frmAddConnection

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click

        ' Disposes this dialog. Form.ActiveForm is Nothing under Mono once a message box has closed.
        Me.Dispose()

    End Sub

    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click

        Dim RegKey32, RegKey64 As RegistryKey

        ' Trim runs before Len, so a name of only spaces, such as "   ", counts as length 0 and is
        ' rejected; the key name below still uses the untrimmed text.
        If Len(Trim(txtName.Text)) <= 0 Then
            MessageBox.Show("You must enter a name", "Name Missing", MessageBoxButtons.OK)
            Exit Sub
        End If

        ' The key name is the prefix plus the text as typed, e.g. "Main" gives
        ' SageToCyraNorRemote_Main; the box allows at most 25 characters.
        RegKey64 = Registry.LocalMachine.OpenSubKey("SOFTWARE\CydeVo\SageToCyraNorRemote_" & txtName.Text, True)

        ' OpenSubKey returns Nothing when the key is absent, so both lookups together tell whether
        ' the name is already used in either registry view.
        RegKey32 = Registry.LocalMachine.OpenSubKey("SOFTWARE\Wow6432Node\CydeVo\SageToCyraNorRemote_" & txtName.Text, True)

        ' Both keys were opened before this test, so evaluating both sides with Or costs nothing
        ' extra and the test is true if either path exists.
        If Not RegKey64 Is Nothing Or Not RegKey32 Is Nothing Then
            MessageBox.Show("A connection already exists with this name.", "Duplicate", MessageBoxButtons.OK)
            ' The dialog stays open after the warning, so any opened handles are closed here
            ' because no later step will close them.
            If RegKey32 IsNot Nothing Then RegKey32.Close()
            If RegKey64 IsNot Nothing Then RegKey64.Close()
            Exit Sub
        End If

        ' Reaching this point means both lookups returned Nothing, so this block and the next one
        ' both run.
        If RegKey64 Is Nothing Then

            RegKey64 = Registry.LocalMachine.CreateSubKey("SOFTWARE\CydeVo\SageToCyraNorRemote_" & txtName.Text)

            ' Each value is seeded as an empty String, stored as REG_SZ, so every setting name
            ' exists in the new key.
            RegKey64.SetValue("CRLocation", "")
            RegKey64.SetValue("UserID", "")
            RegKey64.SetValue("Server", "")
            RegKey64.SetValue("Database", "")
            RegKey64.SetValue("Pwd", "")
            RegKey64.SetValue("UserIDCR", "")
            RegKey64.SetValue("ServerCR", "")
            RegKey64.SetValue("DatabaseCR", "")
            RegKey64.SetValue("PwdCR", "")
            RegKey64.SetValue("UserIDESS", "")
            RegKey64.SetValue("ServerESS", "")
            RegKey64.SetValue("DatabaseESS", "")
            RegKey64.SetValue("PwdESS", "")
            RegKey64.SetValue("URL", "")
            RegKey64.SetValue("Auth", "")
            RegKey64.SetValue("SMTPServer", "")
            RegKey64.SetValue("SMTPPort", "")
            RegKey64.SetValue("FromEmail", "")
            RegKey64.SetValue("ToEmail", "")
            RegKey64.SetValue("EmploymentTypes", "")
            RegKey64.SetValue("OrgLevel1", "")
            RegKey64.SetValue("OrgLevel2", "")
            RegKey64.SetValue("OrgLevel3", "")
            RegKey64.SetValue("OrgLevel4", "")
            RegKey64.SetValue("OrgLevel5", "")
            RegKey64.SetValue("FunctionalTitle", "")
            RegKey64.SetValue("SkillCodes", "")
            RegKey64.SetValue("SchoolCodes", "")
            RegKey64.SetValue("DegreeCodes", "")
            RegKey64.SetValue("MajorCodes", "")
            RegKey64.SetValue("TermStatus", "")
            RegKey64.Close()

        End If

        If RegKey32 Is Nothing Then

            ' The same 31 value names as the 64-bit block are written here; a name added to or
            ' removed from one list must also change in the other to keep the two views matching.
            RegKey32 = Registry.LocalMachine.CreateSubKey("SOFTWARE\Wow6432Node\CydeVo\SageToCyraNorRemote_" & txtName.Text)

            RegKey32.SetValue("CRLocation", "")
            RegKey32.SetValue("UserID", "")
            RegKey32.SetValue("Server", "")
            RegKey32.SetValue("Database", "")
            RegKey32.SetValue("Pwd", "")
            RegKey32.SetValue("UserIDCR", "")
            RegKey32.SetValue("ServerCR", "")
            RegKey32.SetValue("DatabaseCR", "")
            RegKey32.SetValue("PwdCR", "")
            RegKey32.SetValue("UserIDESS", "")
            RegKey32.SetValue("ServerESS", "")
            RegKey32.SetValue("DatabaseESS", "")
            RegKey32.SetValue("PwdESS", "")
            RegKey32.SetValue("URL", "")
            RegKey32.SetValue("Auth", "")
            RegKey32.SetValue("SMTPServer", "")
            RegKey32.SetValue("SMTPPort", "")
            RegKey32.SetValue("FromEmail", "")
            RegKey32.SetValue("ToEmail", "")
            RegKey32.SetValue("EmploymentTypes", "")
            RegKey32.SetValue("OrgLevel1", "")
            RegKey32.SetValue("OrgLevel2", "")
            RegKey32.SetValue("OrgLevel3", "")
            RegKey32.SetValue("OrgLevel4", "")
            RegKey32.SetValue("OrgLevel5", "")
            RegKey32.SetValue("FunctionalTitle", "")
            RegKey32.SetValue("SkillCodes", "")
            RegKey32.SetValue("SchoolCodes", "")
            RegKey32.SetValue("DegreeCodes", "")
            RegKey32.SetValue("MajorCodes", "")
            RegKey32.SetValue("TermStatus", "")
            RegKey32.Close()

        End If

        ' The dialog closes only after both keys are written and closed.
        Me.Dispose()

    End Sub

End Class
