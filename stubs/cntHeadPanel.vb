' Stand-in for the maker's screen header panel library: program, title, company, store, terminal, staff and date.
Namespace cntHaedPanel

    Public Class cntHeadPanel
        Inherits UserControl

        ' 1 program id, 2 title, 3/4 company, 5/6 store, 7 terminal, 8/9 staff, 10 date
        Public mcntHP_NAME(10) As String

        Private lblTitle As New Label
        Private lbl会社 As New Label
        Private lbl担当 As New Label
        Private lbl日付 As New Label

        Public Sub New()
            Me.BackColor = Color.SteelBlue
            Me.ForeColor = Color.White
            Me.Size = New Size(1015, 100)
            subLabel(lblTitle, 10, 8, 760, 34, 18.0!)
            subLabel(lbl会社, 10, 46, 760, 22, 11.0!)
            subLabel(lbl担当, 10, 70, 760, 22, 11.0!)
            subLabel(lbl日付, 780, 8, 220, 22, 11.0!)
            lbl日付.TextAlign = ContentAlignment.MiddleRight
        End Sub

        Private Sub subLabel(ByVal lbl As Label, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal h As Integer, ByVal sngSize As Single)
            lbl.SetBounds(x, y, w, h)
            lbl.Font = New Font("MS UI Gothic", sngSize, FontStyle.Bold)
            lbl.BackColor = Color.Transparent
            Me.Controls.Add(lbl)
        End Sub

        ''' <summary>Shows the slots of mcntHP_NAME; call it after setting them.</summary>
        Public Sub cntsubHP_Disp()
            Dim s() As String = mcntHP_NAME
            lblTitle.Text = s(1) & "  " & s(2)
            lbl会社.Text = "会社 " & s(3) & " " & s(4) & "   店舗 " & s(5) & " " & s(6) & "   端末 " & s(7)
            lbl担当.Text = "担当 " & s(8) & " " & s(9)
            lbl日付.Text = s(10)
        End Sub

    End Class

End Namespace
