' Stand-in for the maker's function-key panel library: message line, progress bar and keys F1 to F12.
Namespace cntFkeyPanel

    Public Class cntFkeyPanel
        Inherits UserControl

        Public mcntFPstrMsg As String
        ' (0) total, (1) done
        Public mcntFPintPbar(1) As Integer

        Public Event FkeyClick(ByVal intKey As Integer)

        Private lblMsg As New Label
        Private pbr As New ProgressBar
        Private btnKey(12) As Button

        Public Sub New()
            Me.BackColor = Color.SteelBlue
            Me.Size = New Size(1015, 100)
            lblMsg.SetBounds(8, 6, 999, 28)
            lblMsg.BackColor = Color.White
            lblMsg.TextAlign = ContentAlignment.MiddleLeft
            pbr.SetBounds(8, 6, 999, 28)
            pbr.Visible = False
            Me.Controls.Add(pbr)
            Me.Controls.Add(lblMsg)
            For i As Integer = 1 To 12
                btnKey(i) = New Button
                btnKey(i).SetBounds(8 + (i - 1) * 83, 42, 80, 50)
                btnKey(i).Text = "F" & i
                btnKey(i).Tag = i
                btnKey(i).TabStop = False
                btnKey(i).BackColor = SystemColors.Control
                AddHandler btnKey(i).Click, AddressOf subKey_Click
                Me.Controls.Add(btnKey(i))
            Next
        End Sub

        Private Sub subKey_Click(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent FkeyClick(CInt(CType(sender, Button).Tag))
        End Sub

        ''' <summary>Mode 5: the message line shows mcntFPstrMsg. Mode 6: the progress bar shows mcntFPintPbar.</summary>
        Public Sub cntsubFP_Disp(ByVal intMode As Integer)
            If intMode = 5 Then
                lblMsg.Text = mcntFPstrMsg
                pbr.Visible = False
                lblMsg.Visible = True
            ElseIf intMode = 6 Then
                pbr.Maximum = Math.Max(mcntFPintPbar(0), 1)
                pbr.Value = Math.Min(Math.Max(mcntFPintPbar(1), 0), pbr.Maximum)
                lblMsg.Visible = False
                pbr.Visible = True
            End If
            Me.Refresh()
        End Sub

        ''' <summary>Sets key intKey (1 to 12): caption under "Fn" and Enabled.</summary>
        Public Sub cntsubFP_Key(ByVal intKey As Integer, ByVal strCaption As String, ByVal blnEnabled As Boolean)
            btnKey(intKey).Text = "F" & intKey & vbCrLf & strCaption
            btnKey(intKey).Enabled = blnEnabled
        End Sub

    End Class

End Namespace
