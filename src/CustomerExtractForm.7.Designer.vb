Partial Class CustomerExtractForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents txt自由区分4F As WelvolorTextBox.WelvolorTextBox
    Friend WithEvents txt自由区分3T As WelvolorTextBox.WelvolorTextBox
    Friend WithEvents txt自由区分3F As WelvolorTextBox.WelvolorTextBox
    Friend WithEvents txt自由区分2T As WelvolorTextBox.WelvolorTextBox
    Friend WithEvents txt自由区分2F As WelvolorTextBox.WelvolorTextBox
    Friend WithEvents txt自由区分1T As WelvolorTextBox.WelvolorTextBox
    Friend WithEvents txt自由区分1F As WelvolorTextBox.WelvolorTextBox
    Friend WithEvents txt誕生月T As WelvolorTextBox.WelvolorTextBox
    Friend WithEvents txt誕生月F As WelvolorTextBox.WelvolorTextBox
    Friend WithEvents txt抽出リストT As WelvolorTextBox.WelvolorTextBox
    Friend WithEvents txt抽出リストF As WelvolorTextBox.WelvolorTextBox
    Friend WithEvents txt商圏T As WelvolorTextBox.WelvolorTextBox
    Friend WithEvents txt商圏F As WelvolorTextBox.WelvolorTextBox
    Friend WithEvents txt担当者T As WelvolorTextBox.WelvolorTextBox
    Friend WithEvents txt担当者F As WelvolorTextBox.WelvolorTextBox
    Friend WithEvents txt加入店舗T As WelvolorTextBox.WelvolorTextBox
    Friend WithEvents txt加入店舗F As WelvolorTextBox.WelvolorTextBox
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
