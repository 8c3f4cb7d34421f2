Partial Class CustomerExtractForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents txt売上部門T As NnsTextBox.NnsTextBox
    Friend WithEvents txt売上部門F As NnsTextBox.NnsTextBox
    Friend WithEvents lbl売上部門 As System.Windows.Forms.Label
    Friend WithEvents lbl売上部門F As System.Windows.Forms.Label
    Friend WithEvents lbl売上部門T As System.Windows.Forms.Label
    Friend WithEvents lbl売上金額から As System.Windows.Forms.Label
    Friend WithEvents txt売上金額T As NnsTextBox.NnsTextBox
    Friend WithEvents txt売上金額F As NnsTextBox.NnsTextBox
    Friend WithEvents lbl売上金額 As System.Windows.Forms.Label
    Friend WithEvents lbl売上商品から As System.Windows.Forms.Label
    Friend WithEvents cbo売上商品T As System.Windows.Forms.ComboBox
    Friend WithEvents cbo売上商品F As System.Windows.Forms.ComboBox
    Friend WithEvents txt売上商品T As NnsTextBox.NnsTextBox
    Friend WithEvents txt売上商品F As NnsTextBox.NnsTextBox
    Friend WithEvents lbl売上商品 As System.Windows.Forms.Label
    Friend WithEvents lbl売上商品F As System.Windows.Forms.Label
    Friend WithEvents lbl売上商品T As System.Windows.Forms.Label
    Friend WithEvents lblポイントから As System.Windows.Forms.Label
    Friend WithEvents txtポイントT As NnsTextBox.NnsTextBox
    Friend WithEvents txtポイントF As NnsTextBox.NnsTextBox
    Friend WithEvents lblポイント As System.Windows.Forms.Label
    Friend WithEvents lbl有効日付から As System.Windows.Forms.Label
    Friend WithEvents cbo有効日付T As System.Windows.Forms.ComboBox
    Friend WithEvents cbo有効日付F As System.Windows.Forms.ComboBox
    Friend WithEvents txt有効日付T As NnsTextBox.NnsTextBox
    Friend WithEvents txt有効日付F As NnsTextBox.NnsTextBox
    Friend WithEvents lbl有効日付 As System.Windows.Forms.Label
    Friend WithEvents lbl売上回数から As System.Windows.Forms.Label
    Friend WithEvents txt売上回数T As NnsTextBox.NnsTextBox
    Friend WithEvents txt売上回数F As NnsTextBox.NnsTextBox
    Friend WithEvents lbl売上回数 As System.Windows.Forms.Label
    Friend WithEvents btn売上部門 As System.Windows.Forms.Button
    Friend WithEvents lbl顧客から As System.Windows.Forms.Label
    Friend WithEvents txt顧客T As NnsTextBox.NnsTextBox
    Friend WithEvents txt顧客F As NnsTextBox.NnsTextBox
    Friend WithEvents lbl顧客 As System.Windows.Forms.Label
    Friend WithEvents txt売上品番T As NnsTextBox.NnsTextBox
    Friend WithEvents txt売上品番F As NnsTextBox.NnsTextBox
    Friend WithEvents lbl売上品番から As System.Windows.Forms.Label
    Friend WithEvents lbl売上品番 As System.Windows.Forms.Label
    Friend WithEvents lbl売上品番F As System.Windows.Forms.Label
    Friend WithEvents lbl売上品番T As System.Windows.Forms.Label
    Friend WithEvents lbl発行店舗名 As System.Windows.Forms.Label
    Friend WithEvents txt発行店舗 As NnsTextBox.NnsTextBox
    Friend WithEvents cbo発行店舗 As System.Windows.Forms.ComboBox
    Friend WithEvents lbl発行店舗 As System.Windows.Forms.Label

End Class
