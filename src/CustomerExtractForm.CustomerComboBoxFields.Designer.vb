Partial Public Class CustomerExtractForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form デザイナで生成されたコード "

    Friend WithEvents cbo集計期間F As System.Windows.Forms.ComboBox
    Friend WithEvents cboランクT As System.Windows.Forms.ComboBox
    Friend WithEvents cboランクF As System.Windows.Forms.ComboBox
    Friend WithEvents cbo地区T As System.Windows.Forms.ComboBox
    Friend WithEvents cbo地区F As System.Windows.Forms.ComboBox
    Friend WithEvents cbo職業T As System.Windows.Forms.ComboBox
    Friend WithEvents cbo職業F As System.Windows.Forms.ComboBox
    Friend WithEvents cbo入会日付T As System.Windows.Forms.ComboBox
    Friend WithEvents cbo入会日付F As System.Windows.Forms.ComboBox
    Friend WithEvents cbo自由区分6T As System.Windows.Forms.ComboBox
    Friend WithEvents cbo自由区分6F As System.Windows.Forms.ComboBox
    Friend WithEvents cbo自由区分5T As System.Windows.Forms.ComboBox
    Friend WithEvents cbo自由区分5F As System.Windows.Forms.ComboBox
    Friend WithEvents cbo自由区分4T As System.Windows.Forms.ComboBox
    Friend WithEvents cbo自由区分4F As System.Windows.Forms.ComboBox
    Friend WithEvents cbo自由区分3T As System.Windows.Forms.ComboBox
    Friend WithEvents cbo自由区分3F As System.Windows.Forms.ComboBox
    Friend WithEvents cbo自由区分2T As System.Windows.Forms.ComboBox
    Friend WithEvents cbo自由区分2F As System.Windows.Forms.ComboBox
    Friend WithEvents cbo自由区分1T As System.Windows.Forms.ComboBox
    Friend WithEvents cbo自由区分1F As System.Windows.Forms.ComboBox
    Friend WithEvents cbo抽出リストT As System.Windows.Forms.ComboBox
    Friend WithEvents cbo抽出リストF As System.Windows.Forms.ComboBox
    Friend WithEvents cbo商圏T As System.Windows.Forms.ComboBox
    Friend WithEvents cbo商圏F As System.Windows.Forms.ComboBox
    Friend WithEvents cbo担当者T As System.Windows.Forms.ComboBox
    Friend WithEvents cbo担当者F As System.Windows.Forms.ComboBox
#End Region

End Class
