''' <summary>
''' Lets the user edit entries of the shared URLdata table, rows 1 to numdata, with the list shown
''' as name, tab, URL. Double-clicking a row copies it into the text boxes, sets cntdata and enables
''' BtnEdit. BtnEdit writes the boxes back to that row, rebuilds the list and disables itself, so
''' each edit needs a new double-click. Closing saves the ini file only when an edit was applied.
''' </summary>
Public Class FrmEdit
    ''' <summary>
    ''' Set by any applied edit, even one that changes nothing, and reset on each load.
    ''' </summary>
    Dim dataChanged As Boolean                                          ' ===> 2011/11/07

    Protected Overrides Sub WndProc(ByRef m As Message)
        MyBase.WndProc(m)

        ' A hit test on the client area (HTCLIENT) is reported as the caption, so the form can be
        ' dragged from anywhere.
        If (m.Msg = &H84 And m.Result.ToInt32() = 1) Then
            m.Result = New IntPtr(2)
        End If
    End Sub


    Private Sub FrmEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ControlBox = False
        Me.Text = ""
        LblCaution.Text = ""                                                ' ===> 2011/11/07
        LblCaution.Visible = False                                          ' ===> 2011/11/07

        LBxEdit.Items.Clear()

        For cnt As Integer = 1 To numdata
            LBxEdit.Items.Add(URLdata(cnt, 0) + vbTab + URLdata(cnt, 1))
        Next

        BtnEdit.Enabled = False
        TBName.Text = ""
        TBURL.Text = ""

        dataChanged = False                                                 ' ===> 2011/11/07
    End Sub

    Private Sub LBxEdit_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles LBxEdit.MouseDoubleClick
        If LBxEdit.SelectedIndex < 0 Then
            Exit Sub
        End If

        cntdata = LBxEdit.SelectedIndex + 1
        TBName.Text = URLdata(cntdata, 0)
        TBURL.Text = URLdata(cntdata, 1)

        BtnEdit.Enabled = True
    End Sub

    Private Sub BtnEdit_Click(sender As System.Object, e As System.EventArgs) Handles BtnEdit.Click
        URLdata(cntdata, 0) = TBName.Text
        URLdata(cntdata, 1) = TBURL.Text

        LBxEdit.Items.Clear()

        For cnt As Integer = 1 To numdata
            LBxEdit.Items.Add(URLdata(cnt, 0) + vbTab + URLdata(cnt, 1))
        Next

        BtnEdit.Enabled = False

        dataChanged = True                                              'データが変更されたかを判断 '追加 '移動 ===> 2011/11/07
    End Sub

    Private Sub BtnEnd_Click(sender As System.Object, e As System.EventArgs) Handles BtnEnd.Click
        If dataChanged = True Then                              '移動 追加　===> 2011/11/07
            IniFileSave()                                       'ファイル出力
        End If

        Me.Close()
    End Sub
End Class
