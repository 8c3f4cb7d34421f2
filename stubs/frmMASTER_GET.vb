' Stand-in for the maker's frmMASTER_GET library: a modal lookup listing the code and name of one master.
Imports System.Data.OracleClient

Namespace frmMASTER_GET

    Public Class mfrmMASTER_GET
        Inherits Form

        Public mobjCmn As clsCommDB.mclsCommDB
        Public mcnnMate As OracleConnection
        Public mintInMaster As Integer
        Public mintInMasterSub As Integer
        Public mintInKaisya As Integer
        Public mblnInCond1_Flag As Boolean
        Public mstrInCond1_Name As String
        Public mlngInCond1_From As Long
        Public mlngInCond1_To As Long
        Public mblnInCond2_Flag As Boolean
        Public mstrInCond2_Name As String
        Public mlngInCond2_From As Long
        Public mlngInCond2_To As Long
        Public mblnOutFlag As Boolean
        Public mlngOutCD As Long
        Public mstrOutNM As String

        Private ReadOnly lbl条件 As New Label
        Private ReadOnly lvw一覧 As New ListView
        Private ReadOnly btn決定 As New Button
        Private ReadOnly btnキャンセル As New Button

        ''' <summary>Builds the controls only; the master is read on Load.</summary>
        Public Sub New()
            Text = "マスタ検索"
            Size = New Size(420, 450)
            StartPosition = FormStartPosition.CenterParent
            MinimizeBox = False
            MaximizeBox = False
            lbl条件.Dock = DockStyle.Top
            lbl条件.Height = 24
            lbl条件.TextAlign = ContentAlignment.MiddleLeft
            lvw一覧.Dock = DockStyle.Fill
            lvw一覧.View = View.Details
            lvw一覧.FullRowSelect = True
            lvw一覧.MultiSelect = False
            lvw一覧.HideSelection = False
            lvw一覧.Columns.Add("コード", 100)
            lvw一覧.Columns.Add("名称", 270)
            Dim pnl As New Panel
            pnl.Dock = DockStyle.Bottom
            pnl.Height = 40
            btn決定.Text = "決定"
            btn決定.SetBounds(210, 8, 90, 26)
            btnキャンセル.Text = "キャンセル"
            btnキャンセル.SetBounds(306, 8, 90, 26)
            pnl.Controls.Add(btn決定)
            pnl.Controls.Add(btnキャンセル)
            Controls.Add(lvw一覧)
            Controls.Add(lbl条件)
            Controls.Add(pnl)
            AcceptButton = btn決定
            CancelButton = btnキャンセル
            AddHandler lvw一覧.DoubleClick, AddressOf sub決定_Click
            AddHandler btn決定.Click, AddressOf sub決定_Click
            AddHandler btnキャンセル.Click, AddressOf subキャンセル_Click
        End Sub

        ''' <summary>Reads the master chosen by mintInMaster (and mintInMasterSub) and lists the rows in range.</summary>
        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            mblnOutFlag = False
            Dim objMaster As clsMASTER.mclsMaster
            Select Case mintInMaster
                Case 1 : objMaster = New clsTENPO.mclsTENPO
                Case 2 : objMaster = New clsBUMON.mclsBUMON
                Case 3 : objMaster = New clsZIPMF.mclsZIPMF
                Case 5 : objMaster = New clsMAKER.mclsMAKER
                Case 14 : objMaster = New clsTANTO.mclsTANTO
                Case Else : objMaster = New clsSNAME.mclsSNAME
            End Select
            objMaster.mcnnMate = Me.mcnnMate
            Dim dtb As DataTable = objMaster.fncDataTable_Get(mintInKaisya, If(mintInMasterSub <> 0, mintInMasterSub, mintInMaster))
            subList_Set(dtb)
            MyBase.OnLoad(e)
        End Sub

        ''' <summary>Shows the rows of dtb (columns CD, NM) inside the Cond1 range, if one is given.</summary>
        Private Sub subList_Set(ByVal dtb As DataTable)
            lbl条件.Visible = Not String.IsNullOrEmpty(mstrInCond1_Name)
            lbl条件.Text = mstrInCond1_Name & " " & mlngInCond1_From & " ～ " & mlngInCond1_To
            lvw一覧.Items.Clear()
            For Each row As DataRow In dtb.Rows
                Dim lngCD As Long = CLng(row("CD"))
                If mlngInCond1_To > 0 AndAlso (lngCD < mlngInCond1_From OrElse lngCD > mlngInCond1_To) Then Continue For
                Dim itm As ListViewItem = lvw一覧.Items.Add(lngCD.ToString())
                itm.SubItems.Add(row("NM").ToString())
                itm.Tag = row
            Next
            If lvw一覧.Items.Count > 0 Then lvw一覧.Items(0).Selected = True
        End Sub

        ''' <summary>Returns the intRow-th listed row (from 0) as the choice and closes.</summary>
        Public Sub subSelect(ByVal intRow As Integer)
            Dim row As DataRow = CType(lvw一覧.Items(intRow).Tag, DataRow)
            mlngOutCD = CLng(row("CD"))
            mstrOutNM = row("NM").ToString()
            mblnOutFlag = True
            Me.Close()
        End Sub

        Private Sub sub決定_Click(ByVal sender As Object, ByVal e As EventArgs)
            If lvw一覧.SelectedIndices.Count > 0 Then subSelect(lvw一覧.SelectedIndices(0))
        End Sub

        Private Sub subキャンセル_Click(ByVal sender As Object, ByVal e As EventArgs)
            mblnOutFlag = False
            Me.Close()
        End Sub
    End Class

End Namespace
