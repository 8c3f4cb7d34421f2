' Stand-ins for the maker's selection forms (store, department, maker: the lookup on one master) and its list form.

Namespace Frm店舗選択
    Public Class mFrm店舗選択
        Inherits frmMASTER_GET.mfrmMASTER_GET
        Public Sub New()
            mintInMaster = 1
            Text = "店舗選択"
        End Sub
    End Class
End Namespace

Namespace Frm部門選択
    Public Class mFrm部門選択
        Inherits frmMASTER_GET.mfrmMASTER_GET
        Public Sub New()
            mintInMaster = 2
            Text = "部門選択"
        End Sub
    End Class
End Namespace

Namespace Frmメーカー選択
    Public Class mFrmメーカー選択
        Inherits frmMASTER_GET.mfrmMASTER_GET
        Public Sub New()
            mintInMaster = 5
            Text = "メーカー選択"
        End Sub
    End Class
End Namespace

Namespace Frm顧客抽出一覧
    ''' <summary>The list form's stand-in: it only holds the report-header structure the module keeps.</summary>
    Public Class mFrm顧客抽出一覧
        Inherits Form
        Public Structure 帳票ヘッダー項目
            Dim mstrHeaderNm1 As String
            Dim mstrHeaderNm2 As String
            Dim mstrHeaderNm3 As String
            Dim mstrHeaderNm4 As String
            Dim mstrHeaderNm5 As String
            Dim mstrHeaderNm6 As String
            Dim mstrHeaderNm7 As String
            Dim mstrHeaderNm8 As String
            Dim mstrHeaderNm9 As String
            Dim mstrHeaderNm10 As String
            Dim mstrHeaderNm11 As String
            Dim mstrHeaderNm12 As String
            Dim mstrHeaderNm13 As String
            Dim mstrHeaderNm14 As String
            Dim mstrHeaderNm15 As String
            Dim mstrHeaderNm16 As String
            Dim mstrHeaderNm17 As String
            Dim mstrHeaderNm18 As String
            Dim mstrHeaderNm19 As String
            Dim mstrHeaderNm20 As String
            Dim mstrHeaderNm21 As String
            Dim mstrHeaderNm22 As String
            Dim mstrHeaderNm23 As String
            Dim mstrHeaderNm24 As String
            Dim mstrHeaderNm25 As String
            Dim mstrHeaderNm26 As String
            Dim mstrHeaderNm27 As String
            Dim mstrHeaderNm28 As String
            Dim mstrHeaderNm29 As String
            Dim mstrHeaderNm30 As String
        End Structure
    End Class
End Namespace
