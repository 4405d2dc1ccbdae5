' Main window of an invoice editor that keeps customers, own-company entries, invoice headers and
' invoice lines in one typed DataSet, read from an XML file on load and written back on close. A
' tree lists customers filtered by kana group and a start date, each with a 新規 entry and its
' invoices newest first; selecting a node makes that header row the active document, which the
' four page controls display and edit. An unsaved document lives in a single temporary header
' keyed (-1, -1), which gets a real number on save. Code that selects tree nodes detaches the
' AfterSelect handler so the selection does not prompt or reload. AcceptChanges after each save or
' master change sets the baseline that RejectChanges, GetChanges and the change prompts compare
' against.
Imports System.IO

Imports KantanSeikyusho.Common
Imports KantanSeikyusho.Common.Constant
Imports KantanSeikyusho.Common.Tool.Character
Imports System.Configuration


''' <summary>
''' _SeikyuHedRow is the active header: either a saved row or the temporary row keyed (-1, -1). The
''' selection, 新規, copy and settings handlers call RejectChanges on it before replacing it, so
''' leaving a document drops whatever was not saved.
''' </summary>
Public Class FrmMain

#Region "定数・変数"
    ''' <summary>メインDataTable</summary>
    Private _dsData As New DsData

    ''' <summary>印書区分(請求)</summary>
    Private Const BUNSHOKBN As Integer = 1

    ''' <summary>初期起動時文書キー</summary>
    Private _SeikyuHedRow As DsData.SeikyuHedRow

    ''' <summary>マニュアル起動</summary>
    Private _isManual As Boolean

    ''' <summary>Dataファイルパス</summary>
    Public Shared ReadOnly DATA_PATH As String = Path.Combine(Common.Constant.App.DataDirectory, "Data.xml")

    ''' <summary>得意先フィルター ボタン色 通常</summary>
    Private Shared ReadOnly TOKSEARCH_COL_DEF As Color = Color.LightSalmon

    ''' <summary>得意先フィルター ボタン色 選択時</summary>
    Private Shared ReadOnly TOKSEARCH_COL_ACT As Color = Color.Tomato

#End Region

#Region "プロパティ"
    ''' <summary>
    ''' 入力中のデータ
    ''' </summary>
    Public ReadOnly Property Data() As DsData
        Get
            Return _dsData
        End Get
    End Property

    ''' <summary>
    ''' アクティブな請求(ヘッダ)行
    ''' </summary>
    Public ReadOnly Property SeikyuHedRow() As DsData.SeikyuHedRow
        Get
            Return _SeikyuHedRow
        End Get
    End Property

    ''' <summary>
    ''' アクティブな文書の請求得意先行を取得します。
    ''' </summary>
    Public ReadOnly Property TokRow() As DsData.TokRow
        Get
            ' FindByTokCd returns Nothing while the active header has no customer (TokCd -1),
            ' which is why SetSeikyuData tests TokCd before reading this property.
            Return _dsData.Tok.FindByTokCd(SeikyuHedRow.TokCd)
        End Get
    End Property

    ''' <summary>
    ''' アクティブな文書の自社行を取得します。
    ''' </summary>
    Public ReadOnly Property JishaRow() As DsData.JishaRow
        Get
            ' When JishaCd is -1, the case cmdSave refuses to save, no own-company row matches and
            ' this returns Nothing.
            Return _dsData.Jisha.FindByJishaCd(SeikyuHedRow.JishaCd)
        End Get
    End Property

#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' isManual is only read in Initialize, where it hides picCM.
    ''' </summary>
    Public Sub New(ByVal isManual As Boolean)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _isManual = isManual
    End Sub
#End Region

#Region "フォームイベント"

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Initialize checks the envelope option and prepares the four page controls before any
        ' document is loaded into them.
        Initialize()

        'DataXml読み込み
        If File.Exists(DATA_PATH) Then
            Try
                ' Constraints are off while reading so rows of related tables can load in file
                ' order; switching them back on validates the whole set and throws if a key or
                ' relation is broken, which the Catch below reports.
                _dsData.EnforceConstraints = False
                _dsData.ReadXml(DATA_PATH)
                _dsData.EnforceConstraints = True
                ' AcceptChanges marks every loaded row Unchanged, so GetChanges, RowState and
                ' RejectChanges measure later edits against the file's contents.
                _dsData.AcceptChanges()
            Catch ex As Exception
                MsgBox.ShowErr(MsgText.Default.ErrDataReadXml & ControlChars.NewLine + "[エラー内容]" + ControlChars.NewLine + ex.Message)
                'アプリケーション終了
                RemoveHandler Me.FormClosing, AddressOf Me.FrmMain_FormClosing
                ' The closing handler is detached first so that exiting after a failed read does
                ' not run WriteXml and overwrite the data file with the partly loaded set. Exit runs
                ' once the message loop has started, so that it also ends Application.Run under Mono.
                Me.BeginInvoke(New MethodInvoker(AddressOf Application.Exit))
            End Try
        End If

        '日付フィルター開始
        RemoveHandler Me.dtpFrom.ValueChanged, AddressOf Me.dtpFrom_ValueChanged
        ' The date filter starts on the first of the current month two years back, e.g. any day in
        ' March of year Y gives March 1 of year Y-2. The handler is detached so the tree is built
        ' once, further down, and not also here.
        dtpFrom.Value = New Date(Now.Year, Now.Month, 1).AddYears(-2)
        AddHandler Me.dtpFrom.ValueChanged, AddressOf Me.dtpFrom_ValueChanged

        '得意先フィルター
        RemoveHandler Me.rdoTokKana_All.CheckedChanged, AddressOf Me.rdoTokKana_CheckedChanged
        ' 全 is checked with the handler detached to avoid an extra rebuild, so its highlight color
        ' is set here by hand instead of by the handler.
        rdoTokKana_All.Checked = True
        rdoTokKana_All.BackColor = TOKSEARCH_COL_ACT
        AddHandler Me.rdoTokKana_All.CheckedChanged, AddressOf Me.rdoTokKana_CheckedChanged
        ' SetTreeViewData reads the kana buttons and dtpFrom, so both are set before this first
        ' build.
        SetTreeViewData()

        '文書Noを仮発行 自動でDataTableに追加される
        _SeikyuHedRow = CreateTempSeikyuHedRow()
        ' The pages are filled from the new empty header, and SetControlCondition disables 削除 and
        ' 複製 because its BunshoCd is -1.
        SetSeikyuData()
        SetControlCondition(_SeikyuHedRow)
        'タブ初期設定
        TabControl1.SelectedTab = tpgSeikyusho
        'お知らせ取得
        bgwAnnai.RunWorkerAsync()

    End Sub

    Private Sub FrmMain_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        '初回起動時(settingファイル未存在) 環境設定仮書込を求める
        If Not Setting.IsExistFile() Then
            ' The settings dialog is offered once the window is visible; on OK the dropdowns are
            ' reloaded and the displayed document is refilled from the new settings.
            Using dialog As New FrmKankyoSetteiDialog(Me)
                If dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    SetSetting()
                    SetSeikyuData()
                End If
            End Using
        End If

    End Sub

    Private Sub FrmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Only a close started by the user asks about unsaved edits; a close from Application.Exit
        ' or the system goes straight on to the write below.
        If e.CloseReason = CloseReason.UserClosing AndAlso IsValueChanged() AndAlso Not MsgBox.ShowQuestion(MsgText.Default.InputDestQuest) = Windows.Forms.DialogResult.Yes Then
            e.Cancel = True
            Return
        End If
        ' Edits that printing wrote into the header are not saved: they are reverted.
        If Not _SeikyuHedRow Is Nothing Then _SeikyuHedRow.RejectChanges()
        '仮文書削除
        Me.DeleteTempSeikyuData()

        ' The data directory is created on demand so the first close can write the file.
        If Not Directory.Exists(Path.GetDirectoryName(DATA_PATH)) Then
            Directory.CreateDirectory(Path.GetDirectoryName(DATA_PATH))
        End If

        ' WriteXml writes the current values of rows that are not deleted, so the file gets the
        ' accepted documents without the temporary one and without the active header's pending
        ' edits.
        _dsData.WriteXml(DATA_PATH)
    End Sub

#End Region

#Region "個別コントロールイベント"

    Private Sub lnkAnnai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkAnnai.Click
        Cursor.Current = Cursors.WaitCursor
        ' Tag holds the address that bgwAnnai_RunWorkerCompleted stored with the notice text.
        OpenAddress(lnkAnnai.Tag.ToString)
    End Sub

    Private Sub picCM_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picCM.Click
        Cursor.Current = Cursors.WaitCursor
        OpenAddress("http://shop.example/shop/html/")
    End Sub

    ''' <summary>Mono's shell execute can't open an address, so on Unix it is handed to xdg-open.</summary>
    Private Shared Sub OpenAddress(ByVal address As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            System.Diagnostics.Process.Start("xdg-open", address)
        Else
            System.Diagnostics.Process.Start(address)
        End If
    End Sub

    Private Sub bgwAnnai_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwAnnai.DoWork
        ' Runs on a worker thread; the service's string array becomes e.Result, and any exception
        ' thrown here reaches the completion handler as e.Error instead of ending the program.
        e.Result = New WsAnnai.Annai().GetAnnai()
    End Sub

    Private Sub bgwAnnai_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwAnnai.RunWorkerCompleted
        ' When the service can't be reached the link stays empty.
        If e.Error Is Nothing Then
            ' Element 0 is the text shown in the link and element 1 the address lnkAnnai_Click
            ' opens; the completion handler runs on the UI thread, so the link is set directly.
            lnkAnnai.Text = CType(e.Result, String())(0)
            lnkAnnai.Tag = CType(e.Result, String())(1)
        End If
    End Sub

#Region "表示内容設定"

    ''' <summary>
    ''' 得意先フィルター
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdoTokKana_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles rdoTokKana_All.CheckedChanged, rdoTokKana_A.CheckedChanged, rdoTokKana_Ka.CheckedChanged, _
                rdoTokKana_Sa.CheckedChanged, rdoTokKana_Ta.CheckedChanged, rdoTokKana_Na.CheckedChanged, _
                rdoTokKana_Ha.CheckedChanged, rdoTokKana_Ma.CheckedChanged, rdoTokKana_Ya.CheckedChanged, _
                rdoTokKana_Ra.CheckedChanged, rdoTokKana_Wa.CheckedChanged, rdoTokKana_Other.CheckedChanged

        ' Checking one button unchecks another, so this runs twice per click; the call for the
        ' unchecked button returns early and the tree is rebuilt once.
        If Not DirectCast(sender, RadioButton).Checked Then
            Return
        End If

        Dim ctl As Control
        Dim rdo As RadioButton
        ' Every kana button in the panel is repainted: the checked one Tomato, the rest
        ' LightSalmon.
        For Each ctl In Me.pnlTreeViewSearch.Controls
            If TypeOf ctl Is RadioButton Then
                rdo = DirectCast(ctl, RadioButton)
                If rdo.Checked Then
                    rdo.BackColor = TOKSEARCH_COL_ACT
                Else
                    rdo.BackColor = TOKSEARCH_COL_DEF
                End If
            End If
        Next

        ' Rebuilding discards all nodes, so the active document's node is found and reselected
        ' with AfterSelect detached, which keeps it from prompting or reloading; a document the
        ' filter hides yields Nothing and leaves no selection.
        SetTreeViewData()
        If Not _SeikyuHedRow Is Nothing Then
            RemoveHandler Me.TreeView1.AfterSelect, AddressOf Me.TreeView1_AfterSelect
            TreeView1.SelectedNode = FindTreeViewNode(_SeikyuHedRow.TokCd, _SeikyuHedRow.BunshoKbn, _SeikyuHedRow.BunshoCd)
            AddHandler Me.TreeView1.AfterSelect, AddressOf Me.TreeView1_AfterSelect
        End If


    End Sub

    ''' <summary>
    ''' 日付フィルター(開始)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dtpFrom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpFrom.ValueChanged

        ' Same rebuild and reselect as the kana filter, here after a new start date; documents
        ' dated before it drop out of the tree.
        SetTreeViewData()
        If Not _SeikyuHedRow Is Nothing Then
            RemoveHandler Me.TreeView1.AfterSelect, AddressOf Me.TreeView1_AfterSelect
            TreeView1.SelectedNode = FindTreeViewNode(_SeikyuHedRow.TokCd, _SeikyuHedRow.BunshoKbn, _SeikyuHedRow.BunshoCd)
            AddHandler Me.TreeView1.AfterSelect, AddressOf Me.TreeView1_AfterSelect
        End If
    End Sub

#End Region

#Region "ツリーコントロール"
    ''' <summary>
    ''' TreeViewアイテムClick(文書選択Click)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' Customer root nodes carry no document, so selecting one leaves the active document as it
        ' is.
        If e.Node.Level = 0 Then
            Exit Sub
        End If

        '内容に変更がある場合
        If IsValueChanged() AndAlso Not MsgBox.ShowQuestion(MsgText.Default.InputDestQuest) = Windows.Forms.DialogResult.Yes Then
            'キャンセル
            RemoveHandler Me.TreeView1.AfterSelect, AddressOf Me.TreeView1_AfterSelect
            ' Declining the question puts the selection back on the current document's node, with
            ' the handler detached so this does not run again.
            TreeView1.SelectedNode = FindTreeViewNode(_SeikyuHedRow.TokCd, _SeikyuHedRow.BunshoKbn, _SeikyuHedRow.BunshoCd)
            AddHandler Me.TreeView1.AfterSelect, AddressOf Me.TreeView1_AfterSelect
            Exit Sub
        End If

        '文書情報解放
        If Not _SeikyuHedRow Is Nothing Then
            ' For a saved row RejectChanges restores the last accepted values; the temporary row
            ' is in Added state, so RejectChanges removes it from the table.
            _SeikyuHedRow.RejectChanges()
        End If
        ' FindSeikyuHed returns the saved header, or for a 新規 node a fresh temporary row already
        ' carrying that customer's code.
        _SeikyuHedRow = FindSeikyuHed(e.Node)
        'コントロールにデータをセットする。
        SetSeikyuData()
        SetControlCondition(_SeikyuHedRow)
    End Sub

    ''' <summary>
    ''' TreeViewアイテム選択(TreeviewMouseDown)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TreeView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeView1.MouseDown
        ' Right-clicking selects the node under the cursor so the context menu handlers can read
        ' it from SelectedNode; selecting a document node this way goes through AfterSelect and
        ' its prompt, while a root node is ignored there. A click on empty space clears the
        ' selection.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim n As TreeNode
            '右クリックされた位置にあるノードを選択する
            Dim p As Point = TreeView1.PointToClient(Cursor.Position)
            n = TreeView1.GetNodeAt(p)

            TreeView1.SelectedNode = n

        End If
    End Sub

#End Region

#Region "得意先・自社マスタ"

    ''' <summary>
    ''' 新規得意先追加ボタンClick
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmdTokAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTokAdd.Click
        ' The new-customer button passes -1 as the customer code, while the edit menu passes an
        ' existing one; a cancelled dialog skips the refresh.
        Using tok As New FrmTokDialog(Me, -1)
            tok.SelectTok = False
            If tok.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If
        End Using
        ' TokDataChanged rebuilds the tree only if the dialog left changes in the Tok table.
        Me.TokDataChanged()
    End Sub

    ''' <summary>
    ''' 自社情報ボタンClick
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmdJisha_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdJisha.Click

        '自社マスタの更新が発生する可能性あり　一覧表示
        Using dlg As New FrmJishaListDialog(Me, _dsData.Jisha.FindDefaultJishaCd())
            ' The list opens without a select button, for editing only; JishaDataChanged runs
            ' whatever the dialog's result, since entries may have been changed or deleted.
            dlg.ShowSelectButton = False
            dlg.ShowDialog()
        End Using

        Me.JishaDataChanged()
    End Sub

    ''' <summary>
    ''' 環境設定ボタンClick
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmdKankyoSettei_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdKankyoSettei.Click
        ' The settings dialog starts from a fresh empty document, so unsaved edits are confirmed
        ' first and then reverted.
        If IsValueChanged() AndAlso Not MsgBox.ShowQuestion(MsgText.Default.ShowKankyoSetteiQuest) = Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        If Not _SeikyuHedRow Is Nothing Then
            _SeikyuHedRow.RejectChanges()
        End If

        ' Clearing the selection keeps the tree from pointing at a document that is no longer
        ' active.
        TreeView1.SelectedNode = Nothing
        '未入力新規文書をセット
        _SeikyuHedRow = CreateTempSeikyuHedRow()
        SetSeikyuData()
        SetControlCondition(_SeikyuHedRow)

        Using dlg As New FrmKankyoSetteiDialog(Me)
            ' On OK the dropdowns are reloaded from the new settings before SetSeikyuData
            ' redisplays the empty document.
            If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
                '自社は変わってない可能性アリセットし直す
                SetSetting()
                SetSeikyuData()
            End If
        End Using
    End Sub

#Region "得意先　TreeViewコンテキストメニュー"
    ''' <summary>
    ''' 得意先メニュー編集Click
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TokContextMenuItemEdit_Clicked(ByVal sender As Object, ByVal e As EventArgs)
        Dim nc As nodeinfo
        Dim iTokCd As Integer
        ' SelectedNode is the customer root that TreeView_MouseDown selected on right-click; its
        ' tag carries the customer code.
        nc = DirectCast(Me.TreeView1.SelectedNode.Tag, nodeinfo)
        iTokCd = nc.TokCd

        Using dlg As New FrmTokDialog(Me, iTokCd)
            dlg.SelectTok = False
            If dlg.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If
        End Using
        TokDataChanged()
    End Sub

    ''' <summary>
    ''' 得意先メニュー削除Click
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TokContextMenuItemDelete_Clicked(ByVal sender As Object, ByVal e As EventArgs)
        ' Deleting a customer also deletes its documents and their lines, so the question comes
        ' before anything is looked up.
        If Not MsgBox.ShowQuestion(MsgText.Default.DelTokWithSeikyuQuest) = Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If
        Dim nc As nodeinfo
        Dim iTokCd As Integer
        nc = DirectCast(Me.TreeView1.SelectedNode.Tag, nodeinfo)
        iTokCd = nc.TokCd
        Dim seikyusyo() As DsData.SeikyuHedRow
        Dim row As DsData.TokRow
        With _dsData.Tok
            row = .FindByTokCd(iTokCd)
            ' GetSeikyuHedRows follows the customer-to-header relation; lines are deleted before
            ' their header and headers before the customer, so no deleted parent is left with live
            ' children.
            seikyusyo = row.GetSeikyuHedRows
            If seikyusyo.Length > 0 Then
                Dim sei As DsData.SeikyuHedRow
                Dim body As DsData.SeikyuBodyRow
                For Each sei In seikyusyo
                    For Each body In sei.GetSeikyuBodyRows
                        body.Delete()
                    Next
                    sei.Delete()
                Next
            End If
            row.Delete()
        End With
        ' The Tok table now has changes, so TokDataChanged rebuilds the tree; if the active
        ' document was among the deleted headers it is replaced by a new temporary row.
        TokDataChanged()
    End Sub

#End Region

#End Region

    ''' <summary>
    ''' 印書用紙(封書・ハガキ)を選択した場合の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdoPaper_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoPaper_Hagaki.CheckedChanged, rdoPaper_Fusho.CheckedChanged

        ' Both buttons raise this; postcard shows the postcard address and invoice pages, envelope
        ' shows the envelope address, cover letter and invoice pages, and either way the invoice
        ' page is selected.
        If rdoPaper_Hagaki.Checked Then
            'タブコントロール　宛名ハガキ・請求書を表示
            tpgAtenaHagaki.Visible = True
            tpgAtenaFusho.Visible = False
            tpgOkurijo.Visible = False
            tpgSeikyusho.Visible = True

        ElseIf rdoPaper_Fusho.Checked Then
            'タブコントロール　宛名フィルム・請求書・送付状印刷対象
            tpgAtenaHagaki.Visible = False
            tpgAtenaFusho.Visible = True
            tpgOkurijo.Visible = True
            tpgSeikyusho.Visible = True

        End If
        TabControl1.SelectedTab = tpgSeikyusho
    End Sub

    ''' <summary>
    ''' 請求情報 新規Click
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        ' Same switch as the settings button without the dialog: confirm, revert, clear the
        ' selection, and show a new temporary document with no customer.
        If IsValueChanged() AndAlso Not MsgBox.ShowQuestion(MsgText.Default.InputDestQuest) = Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        If Not _SeikyuHedRow Is Nothing Then
            _SeikyuHedRow.RejectChanges()
        End If

        TreeView1.SelectedNode = Nothing
        _SeikyuHedRow = CreateTempSeikyuHedRow()
        SetSeikyuData()
        SetControlCondition(_SeikyuHedRow)

    End Sub

    Private Sub cmdCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCopy.Click

        If IsValueChanged() AndAlso Not MsgBox.ShowQuestion(MsgText.Default.InputDestQuest) = Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If
        'Data複製
        Dim dtSeikyuHed As DsData.SeikyuHedDataTable = New DsData.SeikyuHedDataTable

        '元Data退避
        dtSeikyuHed.ImportRow(_SeikyuHedRow)

        '更新前文書キーの解放
        If Not _SeikyuHedRow Is Nothing Then
            ' ImportRow took the current values, unsaved edits included, before RejectChanges
            ' reverts them. 複製 is enabled only for numbered documents, so the source is a saved
            ' row and gets its accepted values back.
            _SeikyuHedRow.RejectChanges()
        End If
        '新規文書キーを取得
        _SeikyuHedRow = CreateTempSeikyuHedRow()

        '退避したデータをコピー
        Dim col As System.Data.DataColumn
        For Each col In dtSeikyuHed.Columns
            ' Key columns are skipped, so the copy keeps the temporary key set by
            ' CreateTempSeikyuHedRow and takes every other header value, customer and own company
            ' included; only header columns are copied here.
            If Array.IndexOf(dtSeikyuHed.PrimaryKey, col) = -1 Then
                _SeikyuHedRow(col.ColumnName) = dtSeikyuHed.Rows(0)(col.ColumnName)
            End If
        Next
        'デフォルト値
        ucSeikyu.dtpSeikyuDate.Value = Now.Date

        '初期値設定
        ucSeikyu.SetOriginalValue()
        ' The reset date is part of the recorded baseline, so IsValueChanged reports no change
        ' until the user edits the copy.
        ucOkurijo.SetOriginalValue()

        'コントロールにデータをセットする。
        RemoveHandler TreeView1.AfterSelect, AddressOf Me.TreeView1_AfterSelect
        ' The copy shares the source's customer and has key (-1, -1), so this selects that
        ' customer's 新規 node, with the handler detached.
        TreeView1.SelectedNode = FindTreeViewNode(_SeikyuHedRow.TokCd, _SeikyuHedRow.BunshoKbn, _SeikyuHedRow.BunshoCd)
        AddHandler TreeView1.AfterSelect, AddressOf Me.TreeView1_AfterSelect
        ' BunshoCd is -1, so 削除 and 複製 stay disabled until the copy is saved.
        SetControlCondition(_SeikyuHedRow)


    End Sub

    ''' <summary>
    ''' 保存Click
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        ' A document needs a customer and an own-company entry before it can be saved; -1 marks
        ' either as unset.
        If _SeikyuHedRow.TokCd = -1 Then
            MsgBox.ShowExclamation(String.Format(MsgText.Default.InpErr_NoSelect, "得意先情報"))
            Exit Sub
        End If

        If _SeikyuHedRow.JishaCd = -1 Then
            MsgBox.ShowExclamation(String.Format(MsgText.Default.InpErr_NoSelect, "自社情報"))
            Exit Sub
        End If

        '文書Noの未付番は保存時に採番する
        If _SeikyuHedRow.BunshoCd = -1 Then
            ' BunshoKbn becomes 1 and BunshoCd one more than the highest in the table, e.g. saved
            ' numbers 1 to 2400 give 2401. The temporary row still counts with -1, so a table
            ' holding only it gives -1, which becomes 0 and then 1.
            _SeikyuHedRow.BunshoKbn = BUNSHOKBN
            Dim iDocNo As Integer
            iDocNo = CInt(_dsData.SeikyuHed.Compute("Max(BunshoCd)", Nothing))
            If iDocNo = -1 Then
                iDocNo = 0
            End If
            iDocNo += 1
            _SeikyuHedRow.BunshoCd = iDocNo
        End If

        ' The pages' input is moved into the data only after the key has been assigned.
        ucSeikyu.EntryToDataTable()
        ucOkurijo.EntryToDataTable()

        ' SeikyuHedDataChanged rebuilds the tree, selects the saved document's node and accepts
        ' the header and line changes, which makes this save the point later RejectChanges calls
        ' return to.
        SeikyuHedDataChanged()
        'データ保存後に文字列を再設定
        ucSeikyu.SetOriginalValue()
        ' The baseline is refreshed so IsValueChanged reports nothing until the next edit, and the
        ' now numbered document enables 削除 and 複製.
        ucOkurijo.SetOriginalValue()
        SetControlCondition(_SeikyuHedRow)

    End Sub

    ''' <summary>
    ''' 削除Click
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click

        If Not MsgBox.ShowQuestion(MsgText.Default.DeleteQuest) = Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        '削除→選択されたツリービューを選択状態
        RemoveHandler TreeView1.AfterSelect, AddressOf Me.TreeView1_AfterSelect
        ' Removing the selected node lets the control choose another selection; when that lands on
        ' a root or nowhere, the customer's 新規 node is chosen instead, all with AfterSelect
        ' detached.
        TreeView1.SelectedNode = FindTreeViewNode(_SeikyuHedRow.TokCd, _SeikyuHedRow.BunshoKbn, _SeikyuHedRow.BunshoCd)
        ' A document that the kana or date filter hides has no node.
        If TreeView1.SelectedNode IsNot Nothing Then TreeView1.SelectedNode.Remove()

        ' Mono selects no node after removing the tree's last node.
        If TreeView1.SelectedNode Is Nothing OrElse TreeView1.SelectedNode.Level = 0 Then
            TreeView1.SelectedNode = FindTreeViewNode(_SeikyuHedRow.TokCd, -1, -1)
        End If
        AddHandler TreeView1.AfterSelect, AddressOf Me.TreeView1_AfterSelect

        '文書削除
        Dim item As DataRow
        ' Lines are deleted before their header; a saved row becomes Deleted, which WriteXml
        ' leaves out at closing.
        For Each item In _SeikyuHedRow.GetSeikyuBodyRows
            item.Delete()
        Next
        _SeikyuHedRow.Delete()

        ' With its customer filtered out there is no 新規 node either: a new invoice for no customer.
        Me._SeikyuHedRow = If(TreeView1.SelectedNode Is Nothing, CreateTempSeikyuHedRow(), FindSeikyuHed(TreeView1.SelectedNode))

        'コントロールにデータをセットする。
        SetSeikyuData()
        ' The replacement is either another saved document or a temporary row, so the buttons are
        ' set again from its BunshoCd.
        SetControlCondition(_SeikyuHedRow)

    End Sub

    ''' <summary>
    ''' 印刷Click
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click

        ' The pages' current input is written into the header and lines so the report prints what
        ' is on screen, saved or not.
        ucSeikyu.EntryToDataTable()
        ucOkurijo.EntryToDataTable()
        Dim rpmgr As New Report.ReportManager

        ' Postcard mode prints one combined layout; envelope mode prints only the item of the
        ' selected tab.
        If rdoPaper_Hagaki.Checked Then
            'はがき・請求書
            rpmgr.PrintHgSeikyusho(_SeikyuHedRow)
        ElseIf rdoPaper_Fusho.Checked Then
            If TabControl1.SelectedTab.Equals(Me.tpgAtenaFusho) Then
                '封書・宛名
                rpmgr.PrintFsAtena(_SeikyuHedRow)
            ElseIf TabControl1.SelectedTab.Equals(Me.tpgSeikyusho) Then
                '請求書
                rpmgr.PrintFsSeikyusho(_SeikyuHedRow)
            ElseIf TabControl1.SelectedTab.Equals(Me.tpgOkurijo) Then
                '送付状
                rpmgr.PrintFsOkurijo(_SeikyuHedRow)
            End If
        End If

        ' The printed lines are taken back out, the added ones before the deleted ones come back,
        ' so the document's saved lines stay as they were until it is saved.
        Dim sKey As String = String.Format("BunshoKbn = {0} AND BunshoCd = {1}", _SeikyuHedRow.BunshoKbn, _SeikyuHedRow.BunshoCd)
        ' Deleted lines are reachable only through a row-state filter, since a plain Select leaves
        ' them out; RejectChanges removes an Added row and restores a Deleted one.
        For Each state As DataViewRowState In New DataViewRowState() {DataViewRowState.Added, DataViewRowState.Deleted}
            For Each row As DataRow In _dsData.SeikyuBody.Select(sKey, "", state)
                row.RejectChanges()
            Next
        Next

    End Sub
#End Region

#Region "データ再設定イベント"

    ''' <summary>
    ''' 得意先情報に変更があった場合のコントロール状態再設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub TokDataChanged()
        '得意先マスタに変更が発生しているとき
        If Not Me.Data.Tok.GetChanges() Is Nothing Then
            'ツリー再表示
            SetTreeViewData()
        End If

        '得意先マスタ再設定後の請求行状態 削除・切り離しの場合新規にする
        Select Case SeikyuHedRow.RowState
            ' The active header is Deleted when its customer's documents were deleted, or Detached
            ' when it was the temporary row and was removed; either way a new temporary row
            ' replaces it. AcceptChanges at the end clears the Tok changes so the next call
            ' rebuilds only after new edits.
            Case DataRowState.Deleted, DataRowState.Detached
                '新規用行を再作成 TreeView再選択(SetSeikyuData)
                _SeikyuHedRow = CreateTempSeikyuHedRow()
                SetSeikyuData()
                SetControlCondition(_SeikyuHedRow)
            ' Otherwise the document stays: its node is reselected in the possibly rebuilt tree
            ' and every page reloads the customer fields, which the dialog may have edited.
            Case Else
                'ツリー選択時に呼び出し
                RemoveHandler TreeView1.AfterSelect, AddressOf Me.TreeView1_AfterSelect
                TreeView1.SelectedNode = FindTreeViewNode(_SeikyuHedRow.TokCd, _SeikyuHedRow.BunshoKbn, _SeikyuHedRow.BunshoCd)
                AddHandler TreeView1.AfterSelect, AddressOf Me.TreeView1_AfterSelect

                'データセット(請求を新規作成直した時は呼び出し不要)
                ucAtenaHagaki.SetTokuisaki()
                ucAtenaFusho.SetTokuisaki()
                ucSeikyu.SetTokuisaki()
                ucOkurijo.SetTokuisaki()

        End Select
        'サブフォームにて変更・新規行追加後呼び出し
        Me.Data.Tok.AcceptChanges()


    End Sub

    ''' <summary>
    ''' 自社情報に変更があった場合のコントロール状態再設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub JishaDataChanged()
        '削除された場合Seikyu.JishaCdが変更されない
        If _SeikyuHedRow.JishaCd = -1 Then
            ' A JishaCd of -1 is replaced by the default entry's code before the four pages reload
            ' their own-company fields.
            _SeikyuHedRow.JishaCd = _dsData.Jisha.FindDefaultJishaCd
        End If
        ucAtenaHagaki.SetJisha()
        ucAtenaFusho.SetJisha()
        ucSeikyu.SetJisha()
        ucOkurijo.SetJisha()

        '自社行は複製なので削除をかけても行変更が発生しなくなる
        Me.Data.Jisha.AcceptChanges()

    End Sub

    ''' <summary>
    ''' 請求情報に変更があった場合のコントロール状態再設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SeikyuHedDataChanged()
        'ツリー再表示
        Me.SetTreeViewData()

        '請求行削除後状態チェック 削除の場合新規にする
        Select Case SeikyuHedRow.RowState
            ' Deleted means the active header was removed, so a new temporary row takes its place.
            Case DataRowState.Deleted
                '新規用行を再作成 TreeView再選択(SetSeikyuData)
                _SeikyuHedRow = CreateTempSeikyuHedRow()
                SetSeikyuData()
                SetControlCondition(_SeikyuHedRow)
            ' Otherwise the saved document's node is reselected with the handler detached.
            Case Else
                'ツリー選択時に呼び出し
                RemoveHandler TreeView1.AfterSelect, AddressOf Me.TreeView1_AfterSelect
                TreeView1.SelectedNode = FindTreeViewNode(_SeikyuHedRow.TokCd, _SeikyuHedRow.BunshoKbn, _SeikyuHedRow.BunshoCd)
                AddHandler TreeView1.AfterSelect, AddressOf Me.TreeView1_AfterSelect
        End Select

        ' Accepting both tables makes the saved values the baseline: a later RejectChanges on this
        ' header returns here, and rows marked Deleted leave the tables.
        Me.Data.SeikyuHed.AcceptChanges()
        Me.Data.SeikyuBody.AcceptChanges()

    End Sub

#End Region

#Region "コントロール値制御"

#Region "初期化"
    ''' <summary>コントロールの初期化</summary>
    ''' <remarks></remarks>
    Private Sub Initialize()

        'バージョン番号をタイトルバーに表示
        Me.Text = My.Application.Info.Title & " Ver." & My.Application.Info.Version.ToString()

        '印刷対象(デフォルト：封書)
        Me.rdoPaper_Fusho.Checked = True

        '子コントロール初期化
        ucAtenaFusho.Initialize()
        ucAtenaHagaki.Initialize()
        ucSeikyu.Initialize()
        ucOkurijo.Initialize()

        'お知らせ初期化
        lnkAnnai.Text = String.Empty

        If _isManual Then
            picCM.Visible = False
        End If

    End Sub

#End Region

#Region "TreeView・印刷ボタン制御"

    Private Sub SetTreeViewData()

        'かな文字 取得
        Dim kanaType As KanaSearchType
        ' When 全 is checked none of these branches runs and kanaType keeps the enum's default
        ' value.
        If rdoTokKana_A.Checked Then
            kanaType = KanaSearchType.A
        ElseIf rdoTokKana_Ka.Checked Then
            kanaType = KanaSearchType.Ka
        ElseIf rdoTokKana_Sa.Checked Then
            kanaType = KanaSearchType.Sa
        ElseIf rdoTokKana_Ta.Checked Then
            kanaType = KanaSearchType.Ta
        ElseIf rdoTokKana_Na.Checked Then
            kanaType = KanaSearchType.Na
        ElseIf rdoTokKana_Ha.Checked Then
            kanaType = KanaSearchType.Ha
        ElseIf rdoTokKana_Ma.Checked Then
            kanaType = KanaSearchType.Ma
        ElseIf rdoTokKana_Ya.Checked Then
            kanaType = KanaSearchType.Ya
        ElseIf rdoTokKana_Ra.Checked Then
            kanaType = KanaSearchType.Ra
        ElseIf rdoTokKana_Wa.Checked Then
            kanaType = KanaSearchType.Wa
        ElseIf rdoTokKana_Other.Checked Then
            kanaType = KanaSearchType.Other
        End If
        Dim sSql As String = String.Empty

        'かな検索条件文字(sql)
        sSql = KanaSearchFilterString("TokKana", kanaType, KanaSearchDataType.DataTable)

        'ツリービュー更新中サスペンド(描画抑制)
        Me.TreeView1.SuspendLayout()

        Try
            '子アイテム全消去(MSDN)
            Me.TreeView1.Nodes.Clear()

            '文書アイテム
            Dim rowTok As DsData.TokRow
            Dim rarrTok As DsData.TokRow()
            ' Customers matching the kana filter, sorted by kana, then first and second name.
            rarrTok = DirectCast(_dsData.Tok.Select(sSql, "TokKana, TokNm1, TokNm2"), DsData.TokRow())


            '得意先(デフォルト順)
            Dim nodeList As New List(Of TreeNode)
            Dim childNodes As List(Of TreeNode)
            Dim node As TreeNode
            Dim item As TreeNode
            Dim cms As ContextMenuStrip

            For Each rowTok In rarrTok
                childNodes = New List(Of TreeNode)

                '新規・未入力文書
                node = New TreeNode
                node.Text = "新規"
                ' The 新規 child carries (TokCd, -1, -1); FindTreeViewNode finds it by those -1
                ' values and FindSeikyuHed turns it into a temporary row for this customer.
                node.Tag = New nodeinfo(rowTok.TokCd, -1, -1)
                childNodes.Add(node)

                '(得意先 → 日付 → 文書)
                Dim sWhere As String
                sWhere = "TokCd = {0} And BunshoDate >='{1}'"
                ' Headers of this customer dated on or after dtpFrom's day, listed newest first.
                sWhere = String.Format(sWhere, rowTok.TokCd, dtpFrom.Value.Date)
                '選択日付以降の請求文書を取得(日付降順)
                Dim rowSei As DsData.SeikyuHedRow
                For Each rowSei In _dsData.SeikyuHed.Select(sWhere, "BunshoDate DESC")
                    item = New TreeNode
                    ' Node label: the date as yyyy/MM/dd, a full-width space, then the subject.
                    item.Text = rowSei.BunshoDate.ToString("yyyy/MM/dd") & "　" & rowSei.Kenmei
                    item.Tag = New nodeinfo(rowSei.TokCd, rowSei.BunshoKbn, rowSei.BunshoCd)
                    childNodes.Add(item)
                Next

                'ルートノード
                item = New TreeNode
                '得意先名を表示用文字列に設定
                If String.IsNullOrEmpty(rowTok.TokNm2) Then
                    item.Text = rowTok.TokNm1
                Else
                    item.Text = rowTok.TokNm1 & " " & rowTok.TokNm2
                End If

                ' The root's tag holds the same key as its 新規 child; FindTreeViewNode searches
                ' children only, so a root is never returned.
                item.Tag = New nodeinfo(rowTok.TokCd, -1, -1)
                'コンテキストメニュー
                cms = New ContextMenuStrip
                ' Each root gets its own menu; both handlers read the customer from SelectedNode,
                ' which TreeView_MouseDown sets on right-click.
                cms.Items.Add("編集(&E)", Nothing, AddressOf TokContextMenuItemEdit_Clicked)
                cms.Items.Add("削除(&D)", My.Resources.menu_delete, AddressOf TokContextMenuItemDelete_Clicked)
                item.ContextMenuStrip = cms

                '子アイテム追加
                item.Nodes.AddRange(childNodes.ToArray)
                nodeList.Add(item)
            Next

            '全て追加
            Me.TreeView1.Nodes.AddRange(nodeList.ToArray)

        Finally
            'ツリービュー更新終了(描画)
            Me.TreeView1.ResumeLayout()
        End Try

    End Sub


#End Region

#Region "コントロール状態制御"


    ''' <summary>
    ''' Returns the child under customer iTokCd whose key matches, expanding that customer on the
    ''' way; (-1, -1) finds the 新規 node. TokCd -1, or a customer or document hidden by the filters,
    ''' gives Nothing.
    ''' </summary>
    Private Function FindTreeViewNode(ByVal iTokCd As Integer, ByVal iBunshoKbn As Integer, ByVal iBunshoCd As Integer) As TreeNode

        If iTokCd <> -1 Then
            For Each ndTok As TreeNode In TreeView1.Nodes
                Dim nc As nodeinfo = DirectCast(ndTok.Tag, nodeinfo)
                If iTokCd = nc.TokCd Then
                    'ノード展開
                    ndTok.Expand()
                    For Each nd As TreeNode In ndTok.Nodes
                        Dim infoSei As nodeinfo = DirectCast(nd.Tag, nodeinfo)
                        If infoSei.BunshoKbn = iBunshoKbn AndAlso _
                           infoSei.BunshoCd = iBunshoCd Then
                            Return nd
                        End If
                    Next
                End If
            Next
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' 文書選択時の初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetSeikyuData()

        '印刷用紙
        If _SeikyuHedRow.TokCd = -1 Then
            ' No customer means envelope; a customer whose PrnTypeKbn equals the envelope code
            ' also gets envelope, any other value postcard. Setting Checked raises
            ' rdoPaper_CheckedChanged, which switches the visible tabs.
            Me.rdoPaper_Fusho.Checked = True
        ElseIf Me.TokRow.PrnTypeKbn = Constant.PrnTypeKbn.Fusho.Cd Then
            Me.rdoPaper_Fusho.Checked = True
        Else
            Me.rdoPaper_Hagaki.Checked = True
        End If


        '文書コントロールへのデータセット
        ucAtenaHagaki.SetTokuisaki()
        ucAtenaHagaki.SetJisha()

        ucAtenaFusho.SetTokuisaki()
        ucAtenaFusho.SetJisha()

        ucSeikyu.SetTokuisaki()
        ucSeikyu.SetJisha()
        ucSeikyu.SetSeikyu()
        '初期値のセット
        ucSeikyu.SetOriginalValue()

        ' Each document page records its loaded values right after filling, so IsValueChanged,
        ' which consults only these two pages, compares later edits against them.
        ucOkurijo.SetTokuisaki()
        ucOkurijo.SetJisha()
        ucOkurijo.SetSeikyu()
        '初期値のセット
        ucOkurijo.SetOriginalValue()

    End Sub

    Private Sub SetSetting()
        'SeikyuBodyの初期値
        'ドロップダウン値
        ucSeikyu.SetSetting()
        ucOkurijo.SetSetting()
    End Sub

    ''' <summary>
    ''' 仮データ新規行 作成
    ''' </summary>
    ''' <remarks>
    ''' DataTableに追加して文書キーを得る 保存されるまでは共通の(-1, -1)
    ''' </remarks>
    Private Function CreateTempSeikyuHedRow(Optional ByVal iTokCd As Integer = -1) As DsData.SeikyuHedRow

        '仮データはモデルにつき１つ
        DeleteTempSeikyuData()

        ' Any earlier temporary row and its lines are removed first, so at most one row holds (-1,
        ' -1) and FindByBunshoKbnBunshoCd(-1, -1) finds that one.
        Dim row As DsData.SeikyuHedRow
        ' The row joins the table only at AddSeikyuHedRow, in Added state, which is why a later
        ' RejectChanges or Delete removes it outright.
        row = _dsData.SeikyuHed.NewSeikyuHedRow
        row.BunshoKbn = -1
        row.BunshoCd = -1

        '得意先情報
        row.TokCd = iTokCd

        '自社(デフォルト)
        row.JishaCd = _dsData.Jisha.FindDefaultJishaCd()

        _dsData.SeikyuHed.AddSeikyuHedRow(row)
        Return row

    End Function

    ''' <summary>
    ''' 仮データ削除
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DeleteTempSeikyuData()
        Dim row As DsData.SeikyuHedRow
        ' The temporary header may already be gone, removed by RejectChanges when the user left
        ' it.
        row = _dsData.SeikyuHed.FindByBunshoKbnBunshoCd(-1, -1)
        ' Lines under (-1, -1) are found by their key rather than through the header, which a save
        ' may have renumbered or a reject removed.
        Dim item As DataRow
        For Each item In _dsData.SeikyuBody.Select("BunshoKbn = -1 AND BunshoCd = -1")
            item.Delete()
        Next
        If Not row Is Nothing Then
            ' Deleting an Added row takes it out of the table, so nothing of it reaches WriteXml.
            row.Delete()
        End If
    End Sub

    ''' <summary>
    ''' 未保存の変更があるか
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValueChanged() As Boolean
        If Not _SeikyuHedRow Is Nothing Then
            Dim blnSeiC As Boolean
            Dim blnSeiB As Boolean
            Dim blnSeiJ As Boolean
            ' An Original version exists only for Modified rows, so JishaCd is compared only then;
            ' an Added temporary row relies on the pages' checks alone.
            If _SeikyuHedRow.RowState = DataRowState.Modified Then

                Dim iJishaCd As Integer = CInt(_SeikyuHedRow.Item(Me._dsData.SeikyuHed.JishaCdColumn, DataRowVersion.Original))
                If iJishaCd <> _SeikyuHedRow.JishaCd Then
                    blnSeiJ = True
                End If

            End If

            ' Each page compares its fields with the values recorded by its last SetOriginalValue.
            blnSeiC = ucSeikyu.IsOriginalValueChanged()
            blnSeiB = ucOkurijo.IsOriginalValueChanged()

            Return blnSeiJ Or blnSeiC Or blnSeiB

        Else
            ' With no active document there is nothing unsaved.
            Return False
        End If
    End Function

    ''' <summary>
    ''' コントロールの有効状態制御イベント
    ''' </summary>
    ''' <param name="row"></param>
    ''' <remarks>
    ''' 請求データ行(_SeikyuHedRow)に変更があり再設定イベントが実行されたとき呼び出す
    ''' </remarks>
    Private Sub SetControlCondition(ByVal row As Object)

        ' Only the active header's state is applied; BunshoCd -1 means not yet saved, so there is
        ' nothing to delete or copy.
        If row.Equals(_SeikyuHedRow) Then
            '未入力新規データ・または新規追加後の行状
            If _SeikyuHedRow.BunshoCd = -1 Then
                '削除・コピーボタン 無効
                Me.cmdDelete.Enabled = False
                Me.cmdCopy.Enabled = False
            Else
                '削除・コピーボタン 有効
                Me.cmdDelete.Enabled = True
                Me.cmdCopy.Enabled = True

            End If
        End If

    End Sub

#End Region

#End Region

#Region "汎用"
    ''' <summary>
    ''' Key stored in each tree node's Tag: a document node holds its header key, while a customer
    ''' root and its 新規 child both hold (TokCd, -1, -1).
    ''' </summary>
    Private Class nodeinfo
        Public TokCd As Integer = -1
        Public BunshoKbn As Integer = -1
        Public BunshoCd As Integer = -1

        Public Sub New(ByVal iTokCd As Integer, ByVal iBunshoKbn As Integer, ByVal iBunshoCd As Integer)
            TokCd = iTokCd
            BunshoKbn = iBunshoKbn
            BunshoCd = iBunshoCd
        End Sub
    End Class


    ''' <summary>
    ''' TreeViewのノードから保存先請求Dataを探す
    ''' </summary>
    ''' <param name="node"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FindSeikyuHed(ByVal node As TreeNode) As DsData.SeikyuHedRow
        ' Root nodes map to no document.
        If node.Level = 0 Then
            Return Nothing
        End If

        Dim nc As nodeinfo
        nc = DirectCast(node.Tag, nodeinfo)

        ' BunshoCd -1 marks the 新規 child: a new temporary row is made for that customer, which
        ' first deletes the previous one.
        If nc.BunshoCd = -1 Then
            'handlerが行を削除してから呼ばれるようになっている(子Node選択が以降)のでtokcdは別参照
            Dim iTokCd As Integer = nc.TokCd

            '新規入力中データを取得する
            Return Me.CreateTempSeikyuHedRow(iTokCd)
        Else
            ' Otherwise the saved header with that key, or Nothing if none matches.
            Return _dsData.SeikyuHed.FindByBunshoKbnBunshoCd(nc.BunshoKbn, nc.BunshoCd)
        End If

    End Function

#End Region

#Region "テスト用"
    ''' <summary>
    ''' テストデータ作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CreateTestdata()
        Dim sPath As String = DATA_PATH
        ' Starts from no file; the rows built here are written out and then cleared from memory,
        ' so they reach the form only on the next load.
        File.Delete(sPath)

        '自社10個
        Dim i As Integer
        Dim rowJisha As DsData.JishaRow
        ' Ten own-company entries coded 1 to 10; only the first is the default.
        For i = 0 To 9
            rowJisha = Me._dsData.Jisha.NewJishaRow
            rowJisha.JishaCd = i + 1
            If i = 0 Then
                rowJisha.DefaultFlg = True
            Else
                rowJisha.DefaultFlg = False
            End If
            rowJisha.JishaNm1 = "自社名" & (i + 1).ToString("00")
            rowJisha.JishaNm2 = ""
            rowJisha.JishaYubinNo = ""
            rowJisha.JishaAddr1 = ""
            rowJisha.JishaAddr2 = ""
            rowJisha.JishaTel = ""
            rowJisha.JishaFax = ""
            rowJisha.FurikomiStr = ""
            Me._dsData.Jisha.AddJishaRow(rowJisha)
        Next

        '得意先100件
        Dim rowTok As DsData.TokRow
        ' A hundred customers coded 1 to 100 with empty kana, all printing on postcards, with tax
        ' settings copied from Setting.
        For i = 0 To 99
            rowTok = Me._dsData.Tok.NewTokRow
            rowTok.TokCd = i + 1
            rowTok.TokKana = ""
            rowTok.TokNm1 = "得意先" & (i + 1).ToString("000")
            rowTok.TokNm2 = ""
            rowTok.TokYubinNo = ""
            rowTok.TokAddr1 = ""
            rowTok.TokAddr2 = ""
            rowTok.TokKeisho = ""
            rowTok.ZeiKbn = Setting.Instance.ZeiKbn.Cd
            rowTok.ZeiMarumeKbn = Setting.Instance.ZeiMarumeKbn.Cd
            rowTok.KinMarumeKbn = Setting.Instance.KinMarumeKbn.Cd
            rowTok.PrnTypeKbn = Constant.PrnTypeKbn.Hagaki.Cd
            Me._dsData.Tok.AddTokRow(rowTok)
        Next

        '得意先1件ごとに請求24件 12ヶ月*2年
        Dim t As Integer
        Dim k As Integer
        Dim j As Integer
        Dim rowHed As DsData.SeikyuHedRow
        Dim rowBody As DsData.SeikyuBodyRow
        t = 0
        ' 24 monthly documents per customer, numbered in sequence by t, so 100 customers give
        ' BunshoCd 1 to 2400.
        For i = 0 To Me._dsData.Tok.Rows.Count - 1
            For j = 0 To 23
                t += 1
                rowHed = Me._dsData.SeikyuHed.NewSeikyuHedRow
                rowHed.BunshoCd = t
                rowHed.BunshoDate = #1/1/2009#.AddMonths(j)
                rowHed.TokCd = i + 1
                rowHed.JishaCd = 1
                rowHed.Kenmei = "件名"
                rowHed.AnnaiStr = Setting.Instance.SeikyuAnnaiStr
                rowHed.OkurijoTitleStr = Setting.Instance.SeikyuOkurijoTitleStr
                rowHed.OkurijoAnnaiStr = Setting.Instance.SeikyuOkurijoAnnaiStr
                rowHed.OkurijoMemoStr = Setting.Instance.SeikyuOkurijoMemoStr
                rowHed.ZeiKbn = Setting.Instance.ZeiKbn.Cd
                rowHed.ZeiMarumeKbn = Setting.Instance.ZeiMarumeKbn.Cd
                rowHed.KinMarumeKbn = Setting.Instance.KinMarumeKbn.Cd
                rowHed.ZeiNukiKin = 120000
                rowHed.ZeiKin = 6132
                Me._dsData.SeikyuHed.AddSeikyuHedRow(rowHed)

                For k = 0 To 14
                    rowBody = Me._dsData.SeikyuBody.NewSeikyuBodyRow
                    rowBody.BunshoCd = rowHed.BunshoCd
                    rowBody.GyoNo = k + 1
                    rowBody.NoStr = (k + 1).ToString("0000")
                    rowBody.HinNm = "品名" & k + 1
                    rowBody.MeiSuu = k + 1
                    rowBody.MeiTani = "本"
                    rowBody.MeiTanka = 1000
                    rowBody.MeiKin = rowBody.MeiSuu * rowBody.MeiTanka
                    Me._dsData.SeikyuBody.AddSeikyuBodyRow(rowBody)
                Next
            Next
        Next

        ' The generated set is saved as the data file, then the DataSet is emptied again.
        Me._dsData.WriteXml(sPath)
        Me._dsData.Clear()
    End Sub

#End Region
End Class
