' Tests for how the customer extract form starts and closes. Each test opens a new form through
' OpenForm, which first resets the process-wide modules. The checks read both the form's controls
' and that shared module state. Private members are reached by reflection.
Imports System.IO

Public Class StartTests

    <Fact>
    Public Sub Start_lays_out_the_definition_loads_masters_and_fills_header()
        Dim frm As CustomerExtractForm = OpenForm()
        Try
            Assert.True(frm.txt郵便番号F.Visible)
            Assert.True(frm.txt郵便番号T.Visible)
            Assert.False(frm.txt商圏F.Visible)                 ' flag 0 in the definition stays hidden
            Assert.Equal(3, frm.cbo売上店舗F.Items.Count)       ' the stores, in table order
            Assert.Equal("駅前店", gdtbTenpo.Rows.Find(2)("NM"))
            ' Header slot 8 holds the staff code and slot 9 that staff member's name.
            Assert.Equal("1", frm.CntHP.mcntHP_NAME(8))
            Assert.Equal("担当一郎", frm.CntHP.mcntHP_NAME(9))
            Assert.Equal(EM_PROG_MODE.e顧客売上, CType(gint処理, EM_PROG_MODE))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub A_To_field_appears_only_with_the_To_flag()
        Dim frm As CustomerExtractForm = OpenForm()
        Try
            gudt項目Data(C_商圏).mintFlag = 1
            gudt項目Data(C_商圏).mintToTxtFlag = 0
            ' Re-running the layout applies the flags just changed: mintFlag shows the From field,
            ' and mintToTxtFlag adds the To field.
            Invoke(frm, "sub画面項目セット処理")
            Assert.True(frm.txt商圏F.Visible)
            Assert.False(frm.txt商圏T.Visible)
            gudt項目Data(C_売上商品).mintToTxtFlag = 1
            Invoke(frm, "sub画面項目セット処理")
            ' Controls on a tab page that is not selected report Visible as False, so the sales
            ' tab is selected first.
            frm.Tab選択.SelectedTab = frm.Tab売上選択
            Assert.True(frm.txt売上商品T.Visible)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Close_writes_the_staff_back_to_the_settings_file()
        ' Closing rewrites the settings file, so its text is saved here and restored in Finally.
        Dim strSaved As String = File.ReadAllText(IniFile)
        Dim frm As CustomerExtractForm = OpenForm()
        Try
            frm.CntHP.mcntHP_NAME(8) = "7"
            Invoke(frm, "subTANTO_Get", True)
            ' F1 closes the form, which also closes the shared database connection.
            PressKey(frm, Keys.F1)
            Assert.False(frm.Visible)
            Assert.Equal("7", Ini().Xml担当者)
            Assert.Equal(Data.ConnectionState.Closed, gobjCommDB.mcnnMate.State)
        Finally
            File.WriteAllText(IniFile, strSaved)
        End Try
    End Sub

End Class
