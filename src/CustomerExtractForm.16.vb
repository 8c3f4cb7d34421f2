Partial Public Class CustomerExtractForm
    Inherits System.Windows.Forms.Form

#Region "店舗売上集計"

    ''' <summary>Fills gdtbSelectKMF, the per-store summary ExportCsv writes.</summary>
    Private Sub sub店舗売上集計_Set()
    End Sub

#End Region

End Class
