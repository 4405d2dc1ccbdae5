Imports KantanSeikyusho.Common

''' <summary>
''' Dialog that lists the company (Jisha) rows of the main form's data set, edits one row at a time
''' in the text boxes and, through the Select button, sets the chosen company on the main form's
''' invoice header. The field _jishaCd carries the code being edited between the grid, the edit
''' fields and the buttons, with -1 meaning a new entry. SetList rebuilds the grid and reselects
''' that code, then SetEdit fills the fields from its row. Entry and Delete change the table in
''' place and use SetDefault to move the single default flag.
''' </summary>
Public Class FrmJishaListDialog

    ''' <summary>
    ''' Main form whose Data and SeikyuHedRow this dialog reads and writes directly.
    ''' </summary>
    Private _mainForm As FrmMain

    ''' <summary>編集中の自社コード(-1:新規)</summary>
    Private _jishaCd As Integer

    Private _ShowSelectButton As Boolean = True
    ''' <summary>請求書の自社を選ぶ「選択」ボタンを表示するか</summary>
    Public Property ShowSelectButton() As Boolean
        Get
            Return _ShowSelectButton
        End Get
        Set(ByVal value As Boolean)
            _ShowSelectButton = value
        End Set
    End Property

    ''' <summary>
    ''' 自社情報一覧ダイアログ
    ''' </summary>
    ''' <param name="mainForm"></param>
    ''' <param name="jishaCd">開いたときに選択する自社コード</param>
    Public Sub New(ByVal mainForm As FrmMain, ByVal jishaCd As Integer)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me._mainForm = mainForm
        Me._jishaCd = jishaCd
    End Sub

    Private Sub Frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.cmdSelect.Visible = Me._ShowSelectButton
        Me.SetList()
    End Sub

    Private Sub grdList_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdList.SelectionChanged
        ' CurrentRow is Nothing while no cell is current, e.g. after cmdNew clears it, so _jishaCd
        ' keeps its -1; the row Tag holds the JishaCd stored by SetList.
        If Not Me.grdList.CurrentRow Is Nothing Then
            Me._jishaCd = CInt(Me.grdList.CurrentRow.Tag)
            Me.SetEdit()
        End If
    End Sub

    Private Sub cmdSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelect.Click
        If Not Me.grdList.CurrentRow Is Nothing Then
            ' The choice goes straight into the main form's header row; setting DialogResult
            ' closes the modal dialog.
            Me._mainForm.SeikyuHedRow.JishaCd = CInt(Me.grdList.CurrentRow.Tag)
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        Me.grdList.CurrentCell = Nothing
        Me._jishaCd = -1
        Me.SetEdit()
        Me.txtJishaNm1.Focus()
    End Sub

    Private Sub cmdEntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEntry.Click
        If Me.txtJishaNm1.Text.Length = 0 Then
            MsgBox.ShowExclamation("自社名１を入力してください。")
            Me.txtJishaNm1.Focus()
            Exit Sub
        End If

        ' 行は確定しない(JishaDataChanged が確定する)
        Dim tbl As DsData.JishaDataTable = Me._mainForm.Data.Jisha
        Dim row As DsData.JishaRow = tbl.FindByJishaCd(Me._jishaCd)
        If row Is Nothing Then
            row = tbl.NewJishaRow
            ' The new code is the highest existing one plus 1, e.g. codes 1, 2 and 5 give 6; an
            ' empty table yields DBNull and the code 1.
            Dim maxCd As Object = tbl.Compute("Max(JishaCd)", Nothing)
            row.JishaCd = If(IsDBNull(maxCd), 1, CInt(maxCd) + 1)
            row.DefaultFlg = False
        End If
        row.JishaNm1 = Me.txtJishaNm1.Text
        row.JishaNm2 = Me.txtJishaNm2.Text
        row.JishaYubinNo = Me.txtJishaYubinNo.Text
        row.JishaAddr1 = Me.txtJishaAddr1.Text
        row.JishaAddr2 = Me.txtJishaAddr2.Text
        row.JishaTel = Me.txtJishaTel.Text
        row.JishaFax = Me.txtJishaFax.Text
        row.FurikomiStr = Me.txtFurikomiStr.Text
        row.SeikyuHagakiAnnaiStr = Me.txtSeikyuHagakiAnnaiStr.Text
        ' Only a row created above is still Detached; an existing row was edited in place and is
        ' already in the table.
        If row.RowState = DataRowState.Detached Then
            tbl.AddJishaRow(row)
        End If
        Me._jishaCd = row.JishaCd

        ' 既定は１件のみ(既定がなければこの自社を既定にする)
        If Me.chkDefaultFlg.Checked OrElse tbl.FindDefaultJishaCd() = -1 Then
            Me.SetDefault(Me._jishaCd)
        End If
        Me.SetList()
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Dim tbl As DsData.JishaDataTable = Me._mainForm.Data.Jisha
        Dim row As DsData.JishaRow = tbl.FindByJishaCd(Me._jishaCd)
        ' With no row for _jishaCd, e.g. in new-entry mode, there is nothing to delete and no
        ' question is asked.
        If row Is Nothing OrElse MsgBox.ShowQuestion(MsgText.Default.DeleteQuest) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        ' 表示中の請求書の自社なら未設定にする(JishaDataChanged が既定を入れる)
        If Me._mainForm.SeikyuHedRow.JishaCd = Me._jishaCd Then
            Me._mainForm.SeikyuHedRow.JishaCd = -1
        End If
        ' After Delete the row no longer appears in Select or FindDefaultJishaCd, and the steps
        ' below rely on that.
        row.Delete()

        ' 既定を削除した場合は先頭の自社を既定にする
        Dim rows() As DataRow = tbl.Select("", "JishaCd")
        ' Rows are sorted by JishaCd, so when codes 2 and 4 remain after the default is deleted,
        ' code 2 becomes the default.
        If tbl.FindDefaultJishaCd() = -1 AndAlso rows.Length > 0 Then
            Me.SetDefault(CType(rows(0), DsData.JishaRow).JishaCd)
        End If
        Me._jishaCd = -1
        Me.SetList()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' 一覧を表示し、編集中の自社の行を選択する
    ''' </summary>
    Private Sub SetList()
        ' The handler is detached while the grid is rebuilt, so clearing and adding rows and
        ' moving the current cell cannot overwrite _jishaCd or run SetEdit for rows passed on the
        ' way.
        RemoveHandler Me.grdList.SelectionChanged, AddressOf Me.grdList_SelectionChanged
        Me.grdList.Rows.Clear()
        For Each row As DsData.JishaRow In Me._mainForm.Data.Jisha.Select("", "JishaCd")
            Dim i As Integer = Me.grdList.Rows.Add(If(row.DefaultFlg, "○", ""), row.JishaNm1, row.JishaNm2)
            Me.grdList.Rows(i).Tag = row.JishaCd
        Next

        Me.grdList.CurrentCell = Nothing
        For Each gr As DataGridViewRow In Me.grdList.Rows
            ' JishaCd is the table key, so at most one grid row matches.
            If CInt(gr.Tag) = Me._jishaCd Then
                Me.grdList.CurrentCell = gr.Cells(Me.colName1.Index)
            End If
        Next
        ' If the code is not listed, e.g. after its row was deleted, the dialog falls back to
        ' new-entry mode.
        If Me.grdList.CurrentCell Is Nothing Then
            Me._jishaCd = -1
        End If
        AddHandler Me.grdList.SelectionChanged, AddressOf Me.grdList_SelectionChanged
        ' SetEdit is called here because the SelectionChanged handler was off while the selection
        ' was set.
        Me.SetEdit()
    End Sub

    ''' <summary>
    ''' 編集中の自社を入力欄に表示する(新規は空欄)
    ''' </summary>
    Private Sub SetEdit()
        Dim row As DsData.JishaRow = Me._mainForm.Data.Jisha.FindByJishaCd(Me._jishaCd)
        If row Is Nothing Then
            For Each txt As CsControl.CsTextBox In New CsControl.CsTextBox() {Me.txtJishaNm1, Me.txtJishaNm2, Me.txtJishaYubinNo, _
                Me.txtJishaAddr1, Me.txtJishaAddr2, Me.txtJishaTel, Me.txtJishaFax, Me.txtFurikomiStr, Me.txtSeikyuHagakiAnnaiStr}
                txt.Text = String.Empty
            Next
            Me.chkDefaultFlg.Checked = False
        Else
            Me.txtJishaNm1.Text = row.JishaNm1
            Me.txtJishaNm2.Text = row.JishaNm2
            Me.txtJishaYubinNo.Text = row.JishaYubinNo
            Me.txtJishaAddr1.Text = row.JishaAddr1
            Me.txtJishaAddr2.Text = row.JishaAddr2
            Me.txtJishaTel.Text = row.JishaTel
            Me.txtJishaFax.Text = row.JishaFax
            Me.txtFurikomiStr.Text = row.FurikomiStr
            Me.txtSeikyuHagakiAnnaiStr.Text = row.SeikyuHagakiAnnaiStr
            Me.chkDefaultFlg.Checked = row.DefaultFlg
        End If
    End Sub

    ''' <summary>
    ''' 指定の自社だけを既定にする
    ''' </summary>
    Private Sub SetDefault(ByVal jishaCd As Integer)
        For Each row As DsData.JishaRow In Me._mainForm.Data.Jisha.Select()
            ' Each row gets True only when its code matches, which clears the flag on every other
            ' row.
            row.DefaultFlg = (row.JishaCd = jishaCd)
        Next
    End Sub

End Class
