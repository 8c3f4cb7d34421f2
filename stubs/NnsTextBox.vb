' Stand-in for the maker's validated text box library: input limits, check on leaving, Enter to the next control.
Namespace NnsTextBox

    Public Class NnsTextBox
        Inherits System.Windows.Forms.TextBox

        Public Enum USE_MODE
            NUM
            Only
            STR
            半角数字Only
            必須入力
            数値
            数字のみ入力可能
            日付
            日付入力
            負数不可
        End Enum

        Public Enum CHAR_MODE
            全角
            全角OK
            数字許容
            文字ぜんぶ
            英数字
        End Enum

        Public Property NnsCharMode As CHAR_MODE = CHAR_MODE.文字ぜんぶ
        Public Property NnsDecimal As Integer
        Public Property NnsDefault As String = ""
        Public Property NnsErrValue As Boolean
        Public Property NnsExitCheck As Boolean = True
        Public Property NnsFormat As String = ""
        Public Property NnsMaxByte As Integer
        Public Property NnsMaxValue As Decimal
        Public Property NnsMinValue As Decimal
        Public Property NnsMode As USE_MODE = USE_MODE.STR
        Public Property NnsMsg As String = ""
        Public Property NnsNextFocus As Boolean = True
        Public Property NnsOnlyChar As String = ""
        Public Property NnsSelAll As Boolean = True
        Public Property Nnsﾏｲﾅｽ As Boolean

        Private Shared mEnc As System.Text.Encoding

        Private Function fnc数値() As Boolean
            Select Case NnsMode
                Case USE_MODE.数値, USE_MODE.NUM, USE_MODE.半角数字Only, USE_MODE.数字のみ入力可能, USE_MODE.必須入力
                    Return True
                Case USE_MODE.負数不可
                    ' With the alphanumeric char mode (item numbers) the text is a code, not a number.
                    Return NnsCharMode <> CHAR_MODE.英数字
            End Select
            Return False
        End Function

        Private Function fnc日付() As Boolean
            Return NnsMode = USE_MODE.日付 OrElse NnsMode = USE_MODE.日付入力
        End Function

        ' Shift_JIS byte count (full-width 2); UTF-8 when the code page is missing.
        Private Shared Function fncByte(ByVal str As String) As Integer
            If mEnc Is Nothing Then
                Try
                    mEnc = System.Text.Encoding.GetEncoding(932)
                Catch
                    mEnc = System.Text.Encoding.UTF8
                End Try
            End If
            Return mEnc.GetByteCount(str)
        End Function

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            Dim c As Char = e.KeyChar
            If Not Char.IsControl(c) Then
                Dim bln As Boolean
                If NnsOnlyChar <> "" Then
                    bln = NnsOnlyChar.IndexOf(c) >= 0
                ElseIf fnc数値() Then
                    bln = Char.IsDigit(c) AndAlso AscW(c) < 128 OrElse (c = "-"c AndAlso Nnsﾏｲﾅｽ) OrElse (c = "."c AndAlso NnsDecimal > 0)
                ElseIf fnc日付() Then
                    bln = Char.IsDigit(c) AndAlso AscW(c) < 128 OrElse c = "/"c
                Else
                    bln = NnsCharMode <> CHAR_MODE.英数字 OrElse AscW(c) < 128
                End If
                If bln AndAlso NnsMaxByte > 0 Then
                    Dim str As String = Me.Text.Remove(Me.SelectionStart, Me.SelectionLength)
                    bln = fncByte(str & c) <= NnsMaxByte
                End If
                If Not bln Then e.Handled = True : Return
            End If
            MyBase.OnKeyPress(e)
        End Sub

        ''' <summary>
        ''' Checks the text as the modes say, sets NnsErrValue and the shown text. True when valid.
        ''' </summary>
        Public Function NnsCheck() As Boolean
            Dim str As String = Me.Text.Trim()
            Dim blnOK As Boolean = True
            If NnsExitCheck AndAlso str <> "" Then
                ' 0 and 99999999 are the open ends of a date range, as the range rows start.
                If fnc日付() AndAlso str <> "0" AndAlso str <> "99999999" Then
                    Dim dte As DateTime
                    Dim fmt() As String = {"yyyyMMdd", "yyyy/M/d"}
                    blnOK = DateTime.TryParseExact(str, fmt, System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, dte)
                    If blnOK Then str = dte.ToString("yyyy/MM/dd")
                ElseIf fnc数値() Then
                    Dim dec As Decimal
                    blnOK = Decimal.TryParse(str.Replace(",", ""), System.Globalization.NumberStyles.AllowLeadingSign Or System.Globalization.NumberStyles.AllowDecimalPoint, System.Globalization.CultureInfo.InvariantCulture, dec)
                    If blnOK AndAlso dec < 0 AndAlso Not Nnsﾏｲﾅｽ Then blnOK = False
                    If blnOK AndAlso Decimal.Round(dec, NnsDecimal) <> dec Then blnOK = False
                    If blnOK AndAlso NnsMaxValue > NnsMinValue AndAlso (dec < NnsMinValue OrElse dec > NnsMaxValue) Then blnOK = False
                    If blnOK AndAlso NnsFormat <> "" Then str = dec.ToString(NnsFormat)
                End If
                If blnOK AndAlso str <> Me.Text Then Me.Text = str
            End If
            NnsErrValue = Not blnOK
            Return blnOK
        End Function

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            If Not NnsCheck() AndAlso Me.IsHandleCreated Then
                Me.BeginInvoke(New MethodInvoker(AddressOf subErrMsg))
            End If
            MyBase.OnLeave(e)
        End Sub

        Private Sub subErrMsg()
            MsgBox(If(NnsMsg = "", "入力エラー", NnsMsg), MsgBoxStyle.Exclamation)
            Me.Focus()
            Me.SelectAll()
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            MyBase.OnGotFocus(e)
            If NnsSelAll Then Me.SelectAll()
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Enter AndAlso Me.Focused Then
                If NnsSelAll Then Me.SelectAll()
                If NnsNextFocus AndAlso Me.FindForm() IsNot Nothing Then
                    Me.FindForm().SelectNextControl(Me, True, True, True, True)
                    e.SuppressKeyPress = True
                End If
            End If
        End Sub

    End Class

End Namespace
