''' <summary>
''' Shows the program's options, opens them on a chosen tab, and mirrors the current editor's font
''' on the font tab. The network, font and color handlers each set the shared NeedRestart flag. The
''' OK handler reads that flag to warn the user before closing. Use ShowDialogOnParam rather than
''' ShowDialog when a tab should be preselected, because it selects the tab before the modal display
''' starts.
''' </summary>
Public Class OptionDialog
    ''' <summary>
    ''' Once True, nothing in this class sets it back to False.
    ''' </summary>
    Dim NeedRestart As Boolean = False

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' The warning is only informational, since the result is OK whether or not a restart is
        ' pending.
        If NeedRestart Then _
            MessageBox.Show("設定の変更を適用するには、" & My.Application.Info.ProductName & "を再起動する必要があります" _
            , My.Application.Info.ProductName)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Values 0 to 3 select that tab. Any other value keeps whichever tab is already selected, and
    ''' the dialog still opens.
    ''' </summary>
    Public Sub ShowDialogOnParam(ByVal Page As Byte)
        Select Case Page
            Case 0
                TabControl1.SelectedTab = TabControl1.TabPages(0)
            Case 1
                TabControl1.SelectedTab = TabControl1.TabPages(1)
            Case 2
                TabControl1.SelectedTab = TabControl1.TabPages(2)
            Case 3
                TabControl1.SelectedTab = TabControl1.TabPages(3)

        End Select
        Me.ShowDialog()
    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter

    End Sub

    Private Sub CheckBox_NetworkSW_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_NetworkSW.CheckedChanged

        ' The network fields are editable only while the switch is on. Any toggle marks a restart,
        ' even one that returns the switch to its original state.
        Panel_NetworkSettings.Enabled = CheckBox_NetworkSW.Checked
        NeedRestart = True
    End Sub

    Private Sub Button_PropertyGridOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_PropertyGridOpen.Click
        My.Forms.OptionSetDetailsDialog.ShowDialog()
    End Sub

    Private Sub OptionDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' With no current editor, the font panel is disabled and a warning label is shown instead.
        If My.Forms.FormMain.CurEditor Is Nothing Then
            Panel_SetFont.Enabled = False
            Label_FontName.Text = ""
            Label_FontSize.Text = ""
            Label_SetEditWrning.Show()

        Else
            Panel_SetFont.Enabled = True

            ' Seeding the dialog with the editor's font gives the click handler its baseline for
            ' the before/after comparison.
            FontDialog1.Font = My.Forms.FormMain.CurEditor.getFont

            Label_FontName.Text = My.Forms.FormMain.CurEditor.getFont.Name

            Label_FontSize.Text = My.Forms.FormMain.CurEditor.getfont.Size
            Label_SetEditWrning.Hide()
        End If

    End Sub

    Private Sub Button_OpenFontDialog_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_OpenFontDialog.Click

        'コントロールを見て
        Dim PrevFont As Font = FontDialog1.Font

        'ダイアログを表示して終了
        FontDialog1.ShowDialog()

        'フォントに違いがあるか確認
        If PrevFont.Name <> FontDialog1.Font.Name Or PrevFont.Size <> FontDialog1.Font.Size Then
            '違う場合、マークを付加
            NeedRestart = True
        End If

        '見た目の更新
        Label_FontName.Text = FontDialog1.Font.Name
        ' The dialog result is not checked, so after a cancel the unchanged font is still written
        ' to the labels and the editor.
        Label_FontSize.Text = FontDialog1.Font.Size

        '設定の記録
        If Not My.Forms.FormMain.CurEditor Is Nothing Then
            My.Forms.FormMain.CurEditor.SetFont(FontDialog1.Font)
        End If

        '新規エディタは再起動後に反映とする
        If My.Forms.FormMain.DockPanel1.DocumentsCount >= 2 Then
            NeedRestart = True
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim SetEditorColorDialog As New MlIDE.SetDialog()
        ' Only an OK result marks a restart. The dialog is disposed explicitly because it was
        ' created with New.
        If SetEditorColorDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            NeedRestart = True
        End If
        SetEditorColorDialog.Dispose()
    End Sub

    ''' <summary>
    ''' Reset restores the stored settings but leaves NeedRestart and the labels on this form as
    ''' they are.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'リセット
        My.Settings.Reset()
    End Sub
End Class
