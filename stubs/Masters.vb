' Stand-in for the maker's master classes (clsTENPO, clsTANTO, clsZIPMF, clsSNAME, clsBUMON, clsSYOHN,
' clsKMF, clsHINBAN, clsMAKER): each reads its own master table on the connection it is given.
Imports System.Data.OracleClient

Namespace clsMASTER

    Friend Module modMaster
        ''' <summary>The one value the command selects, as text; Nothing when there is no row or it is NULL.</summary>
        Friend Function fnc名称_Get(ByVal cmd As OracleCommand) As String
            Dim obj As Object = cmd.ExecuteScalar()
            If obj Is Nothing OrElse IsDBNull(obj) Then Return Nothing
            Return CStr(obj)
        End Function
    End Module

    ''' <summary>A master table read as columns CD and NM, keyed on CD.</summary>
    Public MustInherit Class mclsMaster
        Public mcnnMate As OracleConnection
        Private ReadOnly mstrSQL As String

        Protected Sub New(ByVal strSQL As String)
            mstrSQL = strSQL
        End Sub

        ''' <summary>The master's rows of company intKaisya (and list intSKBN where the master has lists), by CD.</summary>
        Public Function fncDataTable_Get(ByVal intKaisya As Integer, Optional ByVal intSKBN As Integer = 0) As DataTable
            Dim cmd As New OracleCommand(mstrSQL & " ORDER BY CD", mcnnMate)
            cmd.Parameters.AddWithValue("KAISYA", intKaisya)
            cmd.Parameters.AddWithValue("SKBN", intSKBN)
            Dim dtb As New DataTable
            dtb.Load(cmd.ExecuteReader())
            dtb.PrimaryKey = New DataColumn() {dtb.Columns("CD")}
            Return dtb
        End Function
    End Class

End Namespace

Namespace clsTENPO
    Public Class mclsTENPO
        Inherits clsMASTER.mclsMaster
        Public Sub New()
            MyBase.New("SELECT CD, NM FROM TENPO WHERE KAISYA = :KAISYA")
        End Sub
    End Class
End Namespace

Namespace clsTANTO
    Public Class mclsTANTO
        Inherits clsMASTER.mclsMaster
        Public Sub New()
            MyBase.New("SELECT CD, NM FROM TANTO WHERE KAISYA = :KAISYA")
        End Sub
    End Class
End Namespace

Namespace clsZIPMF
    Public Class mclsZIPMF
        Inherits clsMASTER.mclsMaster
        Public Sub New()
            MyBase.New("SELECT CD, NM FROM ZIPMF WHERE 1 = 1")
        End Sub
    End Class
End Namespace

Namespace clsSNAME
    ''' <summary>The name master: one list a SKBN (地区 90, 自由区分 91 to 96, 職業 99, ゾーン 13, …).</summary>
    Public Class mclsSNAME
        Inherits clsMASTER.mclsMaster
        Public Sub New()
            MyBase.New("SELECT CD, NM FROM SNAME WHERE KAISYA = :KAISYA AND SKBN = :SKBN")
        End Sub
    End Class
End Namespace

Namespace clsBUMON
    Public Class mclsBUMON
        Inherits clsMASTER.mclsMaster
        Public Sub New()
            MyBase.New("SELECT CD, NM FROM BUMON WHERE KAISYA = :KAISYA")
        End Sub
    End Class
End Namespace

Namespace clsMAKER
    Public Class mclsMAKER
        Inherits clsMASTER.mclsMaster
        Public Sub New()
            MyBase.New("SELECT CD, NM FROM MAKER WHERE KAISYA = :KAISYA")
        End Sub
    End Class
End Namespace

Namespace clsKMF
    Public Class mclsKMF
    End Class
End Namespace

Namespace clsSYOHN
    Public Structure SYOHN項目
        Dim mintKAISYA As Integer
        Dim mintTENPO As Integer
        Dim mlngCD As Long
        Dim mstrNM As String
    End Structure

    Public Class mclsSYOHN
        Public mcnnMate As OracleConnection
        Public mudtSYOHN(0) As SYOHN項目

        Public Sub sub商品_Clear_All()
            ReDim mudtSYOHN(0)
        End Sub

        ''' <summary>Finds product mudtSYOHN(0).mlngCD of its company and store, and sets its name.</summary>
        Public Function fnc商品_get() As Boolean
            Dim cmd As New OracleCommand("SELECT NM FROM SYOHN WHERE KAISYA = :KAISYA AND TENPO = :TENPO AND CD = :CD", mcnnMate)
            cmd.Parameters.AddWithValue("KAISYA", mudtSYOHN(0).mintKAISYA)
            cmd.Parameters.AddWithValue("TENPO", mudtSYOHN(0).mintTENPO)
            cmd.Parameters.AddWithValue("CD", mudtSYOHN(0).mlngCD)
            Dim strNM As String = clsMASTER.fnc名称_Get(cmd)
            If strNM Is Nothing Then Return False
            mudtSYOHN(0).mstrNM = strNM
            Return True
        End Function
    End Class
End Namespace

Namespace clsHINBAN
    Public Class mclsHINBAN
        Public mcnnMate As OracleConnection
        Public mintKAISYA As Integer
        Public mstrHINBAN As String
        Public mstrHINBAN_NM As String

        ''' <summary>Finds item number mstrHINBAN of company mintKAISYA, and sets its name.</summary>
        Public Function Fnc品番_Check_2() As Boolean
            Dim cmd As New OracleCommand("SELECT NM FROM HINBAN WHERE KAISYA = :KAISYA AND HINBAN = :HINBAN", mcnnMate)
            cmd.Parameters.AddWithValue("KAISYA", mintKAISYA)
            cmd.Parameters.AddWithValue("HINBAN", mstrHINBAN)
            Dim strNM As String = clsMASTER.fnc名称_Get(cmd)
            If strNM Is Nothing Then Return False
            mstrHINBAN_NM = strNM
            Return True
        End Function
    End Class
End Namespace

Namespace cls共通
    ''' <summary>Created by the form's module; no member is called.</summary>
    Public Class mFrmPassWord
    End Class

    Public Class mCls日付管理
    End Class
End Namespace
