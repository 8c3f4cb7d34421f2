' Stand-in for the maker's clsCommDB library: settings file, database connection, messages, CSV writing
' and the error log, as the form calls them.
Imports System.Data.OracleClient
Imports System.IO
Imports System.Text
Imports System.Xml.Serialization

Namespace clsCommDB

    ''' <summary>The settings file, one element a setting.</summary>
    Public Class clsXml初期設定
        Public Xml会社 As String
        Public Xml店舗 As String
        Public Xml端末 As String
        Public Xml担当者 As String
        Public Xml担当Level As String
        Public Xml処理店舗 As String
        Public Xmlオラクル As String
        Public XmlCSV_WRITE_PATH As String
        Public XmlCSV_WRITE_PATHLast As String
        Public XmlCSV_WRITE_Last As String
        Public XmlLOG_PATH As String
    End Class

    Public Class mclsCommDB

        Public Xml初期設定 As New clsXml初期設定
        Public mstrXml初期設定_File As String
        Public mcnnMate As New OracleConnection
        Public mstrMsg_1 As String

        Public mstrCSV_Write_Title As String
        Public mstrCSV_Write_Path As String
        Public mstrCSV_Write_Name As String
        Public mstrCSV_Write_Filter As String
        Public mstrCSV_Write_Filter_Chk As String
        Public mstrCSV_Write_File_Name As String
        Public mintCSV_Write_Status As Integer
        ''' <summary>Answers the save dialog in place of a user when set (tests only).</summary>
        Public mfncCSV_Dialog As Func(Of SaveFileDialog, DialogResult)

        Private Shared ReadOnly serializer As New XmlSerializer(GetType(clsXml初期設定))

        ''' <summary>Reads the settings file and opens mcnnMate on the database it names.</summary>
        Public Function pfc初期設定(ByVal strFile As String) As Boolean
            mstrXml初期設定_File = strFile
            Using sr As New StreamReader(strFile, Encoding.UTF8)
                Xml初期設定 = CType(serializer.Deserialize(sr), clsXml初期設定)
            End Using
            mcnnMate.ConnectionString = Xml初期設定.Xmlオラクル
            mcnnMate.Open()
            Return True
        End Function

        ''' <summary>Writes the settings back to the file they came from.</summary>
        Public Sub psb共通終了()
            Using sw As New StreamWriter(mstrXml初期設定_File, False, Encoding.UTF8)
                serializer.Serialize(sw, Xml初期設定)
            End Using
        End Sub

        ''' <summary>Reads message intMsgNo of function intKinou into mstrMsg_1.</summary>
        Public Function FncGET_MSG(ByVal intMsgNo As Integer, ByVal intKinou As Integer) As Boolean
            Dim cmd As New OracleCommand("SELECT MSG FROM MSG WHERE MSGNO = :MSGNO AND KINOU = :KINOU", mcnnMate)
            cmd.Parameters.AddWithValue("MSGNO", intMsgNo)
            cmd.Parameters.AddWithValue("KINOU", intKinou)
            Dim strMsg As String = clsMASTER.fnc名称_Get(cmd)
            If strMsg Is Nothing Then Return False
            mstrMsg_1 = strMsg
            Return True
        End Function

        ''' <summary>Appends the program id, the SQL and the error (ex, else the one being handled) to the log.</summary>
        Public Sub psbログ出力ERR(ByVal strPGMID As String, ByVal strSQL As String, ByVal ex As Exception)
            If ex Is Nothing Then ex = Err.GetException()
            Dim strPath As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, If(Xml初期設定.XmlLOG_PATH, ""))
            Directory.CreateDirectory(strPath)
            File.AppendAllText(Path.Combine(strPath, strPGMID & "_ERR.log"), _
                Format(Now, "yyyy/MM/dd HH:mm:ss") & " " & strPGMID & vbCrLf & strSQL & vbCrLf & _
                If(ex Is Nothing, "", ex.Message) & vbCrLf, Encoding.UTF8)
        End Sub

        ''' <summary>
        ''' Asks for the file: status 0 chosen, 1 cancelled, 2 an extension other than
        ''' mstrCSV_Write_Filter_Chk, 9 any other error.
        ''' </summary>
        Public Sub pfcCSV_Write_Main()
            Try
                Using dlg As New SaveFileDialog
                    dlg.Title = mstrCSV_Write_Title
                    dlg.InitialDirectory = mstrCSV_Write_Path
                    dlg.FileName = mstrCSV_Write_Name
                    dlg.Filter = mstrCSV_Write_Filter
                    dlg.OverwritePrompt = True
                    Dim res As DialogResult
                    If mfncCSV_Dialog Is Nothing Then res = dlg.ShowDialog() Else res = mfncCSV_Dialog(dlg)
                    If res <> DialogResult.OK Then
                        mintCSV_Write_Status = 1
                    ElseIf String.Compare(Path.GetExtension(dlg.FileName), mstrCSV_Write_Filter_Chk, True) <> 0 Then
                        mintCSV_Write_Status = 2
                    Else
                        mstrCSV_Write_File_Name = dlg.FileName
                        mstrCSV_Write_Path = Path.GetDirectoryName(dlg.FileName)
                        mintCSV_Write_Status = 0
                    End If
                End Using
            Catch ex As Exception
                mintCSV_Write_Status = 9
            End Try
        End Sub

        ''' <summary>
        ''' Writes one record (Nothing: the program's column titles from CSV_TITLE.txt) to the chosen
        ''' file in Shift_JIS, creating it when blnAppend is False.
        ''' </summary>
        Public Function pfcCSV_Write_Item(ByVal strPGMID As String, ByVal blnAppend As Boolean, ByVal strRecord As String) As Boolean
            Try
                If strRecord Is Nothing Then
                    Dim strTitle As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "CSV_TITLE.txt")
                    For Each strLine As String In File.ReadAllLines(strTitle, Encoding.UTF8)
                        If strLine.StartsWith(strPGMID & "=") Then strRecord = strLine.Substring(strPGMID.Length + 1)
                    Next
                    If strRecord Is Nothing Then Return False
                End If
                If Not strRecord.EndsWith(vbCrLf) Then strRecord &= vbCrLf
                Using sw As New StreamWriter(mstrCSV_Write_File_Name, blnAppend, Encoding.GetEncoding("shift_jis"))
                    sw.Write(strRecord)
                End Using
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

    End Class

End Namespace
