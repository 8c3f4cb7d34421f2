Imports System.Data.OracleClient
Imports System.IO
Imports System.Reflection
Imports System.Xml.Serialization

' The form keeps its state in process-wide modules, as the program does: tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestUtil

    Public ReadOnly IniFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "KT1003_INI.xml")

    ''' <summary>The shipped settings, as the program reads them.</summary>
    Public Function Ini() As clsCommDB.clsXml初期設定
        Using sr As New StreamReader(IniFile)
            Return CType(New XmlSerializer(GetType(clsCommDB.clsXml初期設定)).Deserialize(sr), clsCommDB.clsXml初期設定)
        End Using
    End Function

    ''' <summary>Runs statements on the program's database.</summary>
    Public Sub Db(ByVal ParamArray strSQL() As String)
        Using cnn As New OracleConnection(Ini().Xmlオラクル)
            cnn.Open()
            For Each strOne As String In strSQL
                Call New OracleCommand(strOne, cnn).ExecuteNonQuery()
            Next
        End Using
    End Sub

    ''' <summary>Fresh process-wide objects, as at the program's start (a close releases them).</summary>
    Public Sub Reset()
        gobjCommDB = New clsCommDB.mclsCommDB
        gobjTenpo = New clsTENPO.mclsTENPO
        gobjTanto = New clsTANTO.mclsTANTO
        gobjZipmf = New clsZIPMF.mclsZIPMF
        gobjSName = New clsSNAME.mclsSNAME
        gobjBumon = New clsBUMON.mclsBUMON
        gobjSyohn = New clsSYOHN.mclsSYOHN
        gobjHINBAN = New clsHINBAN.mclsHINBAN
        gobjMaker = New clsMAKER.mclsMAKER
        gFrmMs_Get = New frmMASTER_GET.mfrmMASTER_GET
        gFrm部門選択 = New Frm部門選択.mFrm部門選択
        gFrmメーカー選択 = New Frmメーカー選択.mFrmメーカー選択
        gFrm売上店舗選択 = New Frm店舗選択.mFrm店舗選択
        gdtbKMF = New DataTable
        gblnInFlag = False
        gblnOutFlag = False
        Array.Clear(gudt項目Data, 0, gudt項目Data.Length)
        Array.Clear(gcntTextBox, 0, gcntTextBox.Length)
    End Sub

    ''' <summary>Opens the main form as the start does.</summary>
    Public Function OpenForm() As CustomerExtractForm
        Reset()
        Dim frm As New CustomerExtractForm
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>Calls one of the form's own private members.</summary>
    Public Function Invoke(ByVal frm As CustomerExtractForm, ByVal strName As String, ByVal ParamArray args() As Object) As Object
        Return GetType(CustomerExtractForm).GetMethod(strName, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(frm, args)
    End Function

    ''' <summary>Presses a function key on the form (KeyPreview passes it to the form first).</summary>
    Public Sub PressKey(ByVal frm As CustomerExtractForm, ByVal key As Keys)
        Invoke(frm, "OnKeyDown", New KeyEventArgs(key))
        Application.DoEvents()
    End Sub

End Module
