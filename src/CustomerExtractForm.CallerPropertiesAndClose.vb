' Lets the calling code hand this form an interface flag, a shared database object and an Oracle
' connection, swap a DataTable with it, and read an output flag afterwards. On close, if the
' database was opened, it copies the remembered staff, level and CSV path into the shared settings
' object, runs the common shutdown, closes the connection and drops its helper and sub-form
' references.
Imports clsCommDB

Partial Public Class CustomerExtractForm
    Inherits System.Windows.Forms.Form


#Region " Public Sub / Function "
    Public WriteOnly Property blnInFlag() As Boolean
        Set(ByVal Value As Boolean)
            ' I/F側のID退避
            gblnInFlag = Value
        End Set
    End Property

    ''' <summary>
    ''' Setters only store the caller's objects in form-level fields for later use.
    ''' </summary>
    Public WriteOnly Property objCOMMDB() As mclsCommDB
        Set(ByVal Value As mclsCommDB)

            ' I/F側のDB退避
            gobjCommDB = Value

        End Set
    End Property

    Public WriteOnly Property cnnMate() As Data.OracleClient.OracleConnection
        Set(ByVal Value As Data.OracleClient.OracleConnection)

            ' I/F側のコネクト退避
            gcnnMate = Value

        End Set
    End Property

    ' 2011/0722 ADD START
    Public Property dtbTable() As DataTable
        Get
            ' Returns the same DataTable reference, so the caller sees rows the form changed.
            Return gdtbKMF
        End Get
        Set(ByVal Value As DataTable)
            gdtbKMF = Value

        End Set

    End Property
    ' 2011/0722 ADD END

    ' 2010/12/17 ADD START
    Public ReadOnly Property blnOutFlag() As Boolean
        Get


            ' Only readable, so the caller gets the result but cannot set it.
            Return gblnOutFlag
        End Get
    End Property
    Private Sub mFrmKT1003_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ''''' 終了処理 """""""""""""""""""""""""""""""""""""""""""""""""""""""""
        If mblnDBOpen Then
            ' "#0" formats the number as plain digits, e.g. 7 becomes "7".
            gobjCommDB.Xml初期設定.Xml担当者 = Format(glngIni担当者, "#0")
            gobjCommDB.Xml初期設定.Xml担当Level = Format(gintIni担当Level, "0")
            ' These settings are filled in before the common shutdown call, so they are in place
            ' when it runs.
            gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast = gstrIniCSV_WRITE_PATHLast

            ' 共通終了処理
            gobjCommDB.psb共通終了()

            ' DB切断
            gobjCommDB.mcnnMate.Close()

            ' オブジェクトの解放
            gobjTenpo = Nothing
            gobjTanto = Nothing
            gobjZipmf = Nothing
            gobjSName = Nothing
            gobjBumon = Nothing
            gobjSyohn = Nothing
            gFrmMs_Get = Nothing
            gFrm部門選択 = Nothing
            ' 2010/08/25 機能仕様書改訂№25対応 ADD START
            gobjHINBAN = Nothing
            gobjMaker = Nothing
            ' 2010/08/25 機能仕様書改訂№25対応 ADD END
            gFrmメーカー選択 = Nothing
            ' 2011/06/03 ST5_受注伝票に店区分追加 START
            gFrm売上店舗選択 = Nothing
            ' 2011/06/03 ST5_受注伝票に店区分追加 END

        End If
    End Sub
    ' 2010/12/17 ADD END

#End Region


End Class
