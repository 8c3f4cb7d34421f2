Partial Class CustomerExtractForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents txt自由区分4F As NnsTextBox.NnsTextBox
    Friend WithEvents txt自由区分3T As NnsTextBox.NnsTextBox
    Friend WithEvents txt自由区分3F As NnsTextBox.NnsTextBox
    Friend WithEvents txt自由区分2T As NnsTextBox.NnsTextBox
    Friend WithEvents txt自由区分2F As NnsTextBox.NnsTextBox
    Friend WithEvents txt自由区分1T As NnsTextBox.NnsTextBox
    Friend WithEvents txt自由区分1F As NnsTextBox.NnsTextBox
    Friend WithEvents txt誕生月T As NnsTextBox.NnsTextBox
    Friend WithEvents txt誕生月F As NnsTextBox.NnsTextBox
    Friend WithEvents txt抽出リストT As NnsTextBox.NnsTextBox
    Friend WithEvents txt抽出リストF As NnsTextBox.NnsTextBox
    Friend WithEvents txt商圏T As NnsTextBox.NnsTextBox
    Friend WithEvents txt商圏F As NnsTextBox.NnsTextBox
    Friend WithEvents txt担当者T As NnsTextBox.NnsTextBox
    Friend WithEvents txt担当者F As NnsTextBox.NnsTextBox
    Friend WithEvents txt加入店舗T As NnsTextBox.NnsTextBox
    Friend WithEvents txt加入店舗F As NnsTextBox.NnsTextBox
    Friend WithEvents lbl期間買上額 As System.Windows.Forms.Label
    Friend WithEvents lbl最終来店日 As System.Windows.Forms.Label
    Friend WithEvents lbl集計期間 As System.Windows.Forms.Label
    Friend WithEvents lblランク As System.Windows.Forms.Label
    Friend WithEvents lbl地区 As System.Windows.Forms.Label
    Friend WithEvents lbl職業 As System.Windows.Forms.Label
    Friend WithEvents lbl結婚 As System.Windows.Forms.Label
    Friend WithEvents lbl性別 As System.Windows.Forms.Label
    Friend WithEvents lbl入会日付 As System.Windows.Forms.Label
    Friend WithEvents lbl自由区分6 As System.Windows.Forms.Label
    Friend WithEvents lbl自由区分5 As System.Windows.Forms.Label
    Friend WithEvents lbl自由区分4 As System.Windows.Forms.Label
    Friend WithEvents lbl自由区分3 As System.Windows.Forms.Label
End Class
