''' <summary>
''' Drives the customer extraction form as a user would and checks the store range row, the F11
''' master lookup and the text boxes' own range and date checks. Each test opens the form with
''' OpenForm and closes it in Finally, so a failed assertion leaves no form behind for the next
''' test.
''' </summary>
Public Class EntryTests

    ''' <summary>Types strText into txt and moves focus on to ctl: under Xvfb focus moves, so txt's LostFocus runs as for a user.</summary>
    Private Sub Enter(ByVal txt As Control, ByVal strText As String, ByVal ctl As Control)
        txt.Focus()
        ' Pumping messages lets the focus change take effect before the text is set, so the later
        ' move to ctl is what makes txt lose focus.
        Application.DoEvents()
        txt.Text = strText
        ctl.Focus()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub Customer_rows_fill_defaults_show_names_and_refuse_a_reversed_range()
        Dim frm As CustomerExtractForm = OpenForm()
        Try
            Enter(frm.txt加入店舗F, "", frm.txt加入店舗T)
            Assert.Equal("0", frm.txt加入店舗F.Text)                     ' the row's initial From
            Enter(frm.txt加入店舗T, "2", frm.txt担当者F)
            Assert.Equal("駅前店", frm.lbl加入店舗T.Text)
            ' From 3 and To 2 now form a reversed range; entering To again below makes the form
            ' check the range as focus leaves To.
            Enter(frm.txt加入店舗F, "3", frm.txt加入店舗T)
            Assert.Equal("郊外店", frm.lbl加入店舗F.Text)
            Enter(frm.txt加入店舗T, "2", frm.txt担当者F)
            Assert.Equal("開始が終了より大きいです。", frm.CntFP.mcntFPstrMsg)  ' message 16 of the shipped MSG table
            Assert.Equal(frm.txt加入店舗T, frm.ActiveControl)                ' focus kept on To
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub The_lookup_returns_a_code_and_name_into_the_focused_field()
        Dim frm As CustomerExtractForm = OpenForm()
        ' A timer polls the open forms for the lookup, so a row can be picked while the lookup is
        ' shown modally.
        Dim tmr As New Timer With {.Interval = 200}
        AddHandler tmr.Tick, Sub()
                                 For Each f As Form In Application.OpenForms
                                     ' Stopping first keeps a later tick from selecting again. Row
                                     ' 1 is the second listed row, which the asserts below expect
                                     ' to be code 2, 駅前店.
                                     If TypeOf f Is frmMASTER_GET.mfrmMASTER_GET Then tmr.Stop() : CType(f, frmMASTER_GET.mfrmMASTER_GET).subSelect(1) : Exit For
                                 Next
                             End Sub
        Try
            frm.txt加入店舗F.Focus()
            Application.DoEvents()
            tmr.Start()
            PressKey(frm, Keys.F11)
            Assert.Equal("2", frm.txt加入店舗F.Text)
            Assert.Equal("駅前店", frm.lbl加入店舗F.Text)
        Finally
            tmr.Dispose()
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub The_text_box_refuses_an_out_of_range_number_and_an_impossible_date()
        Dim frm As CustomerExtractForm = OpenForm()
        Try
            frm.txt誕生月F.Text = "13"                                    ' 1 to 12
            Assert.False(frm.txt誕生月F.NnsCheck())
            Assert.True(frm.txt誕生月F.NnsErrValue)
            frm.txt入会日付F.Text = "20260230"
            ' The value has eight digits but the 30th of February is no real date, so the check
            ' fails.
            Assert.False(frm.txt入会日付F.NnsCheck())
            Assert.True(frm.txt入会日付F.NnsErrValue)
        Finally
            frm.Close()
        End Try
    End Sub

End Class
