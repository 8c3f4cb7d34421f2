' Checks the F9 export. Fixed sales and customer rows go in, the save dialog is answered through
' gobjCommDB.mfncCSV_Dialog, and the Shift_JIS file is read back and compared line by line. A
' second test checks the cancel and wrong-extension statuses, their messages, and that no file is
' written.
Imports System.IO
Imports System.Text

Public Class ExportTests

    ''' <summary>A summary line: the head, months 1 and 2, ten months of strZero, then the total.</summary>
    Private Function Line(ByVal strHead As String, ByVal strM1 As String, ByVal strM2 As String, ByVal strZero As String, ByVal strTotal As String) As String
        ' For example, Line("1,本店,  売上金額", "4000", "3000", "0", "7000") gives the head, then 4000,
        ' 3000, ten 0s and finally 7000.
        Return strHead & "," & strM1 & "," & strM2 & String.Concat(Enumerable.Repeat("," & strZero, 10)) & "," & strTotal
    End Function

    <Fact>
    Public Sub F9_writes_the_store_summary_of_the_period()
        Dim strFile As String = Path.Combine(Path.GetTempPath(), "kt1003_export.csv")
        File.Delete(strFile)
        ' Store 1 takes 4000 in January (1000+500+1500 from members, 400+600 from customer 0) and
        ' 3000 in February, and the 20251231 row is not counted. Store 9 has sales but no
        ' store-master row.
        Db("DELETE FROM URTZM", "DELETE FROM KMF", "DELETE FROM KMF_TENPO",
           "INSERT INTO URTZM (KAISYA, URYMD, TENPO, KYAKU, KOSU, URKEI) VALUES " &
           "(1, 20260105, 1, 101, 2, 1000), (1, 20260120, 1, 101, 1, 500), (1, 20260110, 1, 102, 3, 1500)," &
           "(1, 20260105, 1, 0, 1, 400), (1, 20260106, 1, 0, 1, 600), (1, 20260203, 1, 101, 4, 2000)," &
           "(1, 20260204, 1, 0, 2, 1000), (1, 20251231, 1, 101, 9, 9999), (1, 20260115, 9, 0, 1, 300), (1, 20260220, 9, 103, 1, 700)",
           "INSERT INTO KMF (KAISYA, CD, CCD, TENPO, NYUKAI) VALUES (1, 101, 0, 1, 20250510), (1, 102, 0, 1, 20260115)," &
           "(1, 104, 0, 1, 20260120), (1, 104, 1, 1, 20260120), (1, 103, 0, 9, 20260203)")
        Dim frm As CustomerExtractForm = OpenForm()
        Try
            ' The stub's pfcCSV_Write_Main calls this instead of showing the dialog, then takes
            ' the file name set here.
            gobjCommDB.mfncCSV_Dialog = Function(dlg As SaveFileDialog)
                                            dlg.FileName = strFile
                                            Return DialogResult.OK
                                        End Function
            PressKey(frm, Keys.F9)
            Dim strLines() As String = File.ReadAllLines(strFile, Encoding.GetEncoding("shift_jis"))
            ' A title line and the column heading come first. Then come 21 lines each for store 1
            ' (from index 2), store 9 (from 23) and the store total (from 44).
            Assert.Equal(2 + 21 * 3, strLines.Length)
            Assert.Equal("顧客抽出(KT1003)", strLines(0))
            Assert.Equal("店舗コード,店舗名,項目,第1月,第2月,第3月,第4月,第5月,第6月,第7月,第8月,第9月,第10月,第11月,第12月,合計", strLines(1))
            Assert.Equal("1,本店,全売上", strLines(2))
            Assert.Equal(Line("1,本店,  売上金額", "4000", "3000", "0", "7000"), strLines(3))
            Assert.Equal(Line("1,本店,    構成比", "60.00%", "40.00%", "0.00%", "100.00%"), strLines(8))
            Assert.Equal(Line("1,本店,  売上客数", "2", "1", "0", "3"), strLines(11))
            ' 500, 1000 and 667 agree with store 1's customer-0 sales: 1000 over two sales in
            ' January, 1000 over one in February, and 2000 over three, rounded.
            Assert.Equal(Line("1,本店,  客単価", "500", "1000", "0", "667"), strLines(20))
            ' 101, 102 and 104 (two rows, counted once) are all members by the end of January, and
            ' the total repeats the month figure instead of adding. 102 and 104 are the new
            ' members.
            Assert.Equal(Line("1,本店,登録会員数", "3", "3", "3", "3") & ",", strLines(21))
            Assert.Equal(Line("1,本店,新規会員数", "2", "0", "0", "2") & ",", strLines(22))
            Assert.Equal("9,店舗マスタ未登録,全売上", strLines(23))
            Assert.Equal(Line("9,店舗マスタ未登録,登録会員数", "0", "1", "1", "1") & ",", strLines(42))
            Assert.Equal(Line(",店舗合計,  売上金額", "4300", "3700", "0", "8000"), strLines(45))
            ' 5 and 3 agree with counting each member once a month and each customer-0 sale on its
            ' own. January has 101, 102 and three such sales; February has 101, one such sale and
            ' 103.
            Assert.Equal(Line(",店舗合計,  売上客数", "5", "3", "0", "8"), strLines(47))
            Assert.Equal(MsgText(27), frm.CntFP.mcntFPstrMsg)
        Finally
            frm.Close()
            File.Delete(strFile)
        End Try
    End Sub

    <Fact>
    Public Sub Cancel_or_a_wrong_extension_writes_nothing()
        Dim strFile As String = Path.Combine(Path.GetTempPath(), "kt1003_export.txt")
        File.Delete(strFile)
        Dim frm As CustomerExtractForm = OpenForm()
        Try
            gobjCommDB.mfncCSV_Dialog = Function(dlg As SaveFileDialog) DialogResult.Cancel
            PressKey(frm, Keys.F9)
            Assert.Equal(1, gobjCommDB.mintCSV_Write_Status)
            Assert.Equal(MsgText(21), frm.CntFP.mcntFPstrMsg)
            gobjCommDB.mfncCSV_Dialog = Function(dlg As SaveFileDialog)
                                            dlg.FileName = strFile
                                            Return DialogResult.OK
                                        End Function
            PressKey(frm, Keys.F9)
            Assert.Equal(2, gobjCommDB.mintCSV_Write_Status)
            Assert.Equal(MsgText(22), frm.CntFP.mcntFPstrMsg)
            Assert.False(File.Exists(strFile))
        Finally
            frm.Close()
        End Try
    End Sub

    Private Function MsgText(ByVal intNo As Integer) As String
        ' The same number is used as both message and function. Asserting the lookup keeps a
        ' missing message from leaving an older mstrMsg_1 to compare against.
        Assert.True(gobjCommDB.FncGET_MSG(intNo, intNo))
        Return gobjCommDB.mstrMsg_1
    End Function

End Class
