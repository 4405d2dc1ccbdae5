' Binds the invoice entry control to the main form's data rows and keeps its totals and tax
' settings in step with user edits. Initialize runs once to register change-tracked controls and
' wire handlers; SetTokuisaki, SetJisha and SetSeikyu then copy the customer, own-company and
' invoice rows onto the screen. EntryToDataTable writes the screen back into the header row and
' rebuilds the body rows. The tax category, tax rounding, amount rounding and tax rate live in the
' _iZeiKbn, _iZeiMarumeKbn, _iKinMarumeKbn and _dZeiritu fields. SetSeikyu sets them, and the
' customer dialog, date change and tax box handlers update them before recalculating totals.
Imports KantanSeikyusho.CsControl
Imports KantanSeikyusho.Common
Imports KantanSeikyusho.Common.Constant

Partial Public Class UcSeikyu
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Name prefixes of the six controls that make up one body row, in column order: number, item
    ''' name, quantity, unit, unit price, amount.
    ''' </summary>
    Private Shared ReadOnly BODY_COLNAMES() As String = {"txtNo", "txtHinNm", "txtSuu", "txtTani", "txtTanka", "txtKin"}

    ''' <summary>
    ''' Gives the hosting form as FrmMain, so every data access in this control needs the control to
    ''' sit on an FrmMain; any other host form makes the DirectCast throw.
    ''' </summary>
    Public ReadOnly Property ParentForm() As FrmMain
        Get
            Return DirectCast(MyBase.ParentForm, FrmMain)
        End Get
    End Property

    Public Sub Initialize()

        'UC内のコントロールの値変更チェック用に、ModifiedCheckControlsに値変更を行うコントロールを登録する
        Me._ctrlModifiedCheck = New CsControl.ModifiedCheckControls
        With Me._ctrlModifiedCheck
            .Items.Add(Me.dtpSeikyuDate)
            .Items.Add(Me.txtSeiKenmei)
            For Each ctrl As Control In Me.pnlBody.Controls
                If TypeOf ctrl Is Nicevision.NvControls.CustomInterface.IOriginalValueChanged Then
                    .Items.Add(DirectCast(ctrl, Nicevision.NvControls.CustomInterface.IOriginalValueChanged))
                End If
            Next
        End With

        'イベントハンドラの設定
        AddHandler Me.pnlTok.Click, AddressOf TokClick
        ' The customer labels cover parts of pnlTok, so each label gets the same handler as the
        ' panel and a click anywhere on the block opens the customer dialog.
        AddHandler Me.lblTokNm1.Click, AddressOf TokClick
        AddHandler Me.lblTokNm2.Click, AddressOf TokClick
        AddHandler Me.lblTokKeisho.Click, AddressOf TokClick
        ' Same idea for the own-company block: every label inside pnlJisha opens the company list
        ' dialog.
        AddHandler Me.pnlJisha.Click, AddressOf JishaClick
        AddHandler Me.lblJishaYubinNo.Click, AddressOf JishaClick
        AddHandler Me.lblJishaAdr1.Click, AddressOf JishaClick
        AddHandler Me.lblJishaAdr2.Click, AddressOf JishaClick
        AddHandler Me.lblJishaNm1.Click, AddressOf JishaClick
        AddHandler Me.lblJishaNm2.Click, AddressOf JishaClick
        AddHandler Me.lblJishaTel.Click, AddressOf JishaClick
        AddHandler Me.lblJishaFax.Click, AddressOf JishaClick

        '-----------------------------------------------------
        ' 明細部の右クリックメニュー
        Dim menu As New ContextMenuStrip
        ' One menu instance is shared by every row label; the Opened handler reads SourceControl
        ' to learn which row was right-clicked.
        AddHandler menu.Opened, AddressOf BodyRowMenu_Opened
        ' BodyRowMenu_Opened enables items by index 0 and 1, so move-up and move-down must stay
        ' the first two entries.
        menu.Items.Add("上に移動(&T)", Nothing, AddressOf BodyRowMenuItemMoveUp_Clicked)
        menu.Items.Add("下に移動(&B)", Nothing, AddressOf BodyRowMenuItemMoveDown_Clicked)
        menu.Items.Add("行の削除(&D)", My.Resources.menu_delete, AddressOf BodyRowMenuItemDelete_Clicked)

        For Each ctrl As Control In Me.pnlBody.Controls
            Dim ctrlInfo As ControlInfo = ControlInfo.GetControlInfo(ctrl.Name)
            If ctrlInfo.IsBody Then
                AddHandler ctrl.Enter, AddressOf BodyCtrl_Enter

                ' Only the quantity, unit price and amount boxes get Validating handlers, because
                ' they are the inputs that feed the row amount and the totals.
                Select Case ctrlInfo.Name
                    Case "lblRow"
                        ctrl.ContextMenuStrip = menu
                        AddHandler ctrl.Click, AddressOf lblRow_Click
                    Case "txtSuu"
                        AddHandler ctrl.Validating, AddressOf txtSuu_Validating
                    Case "txtTanka"
                        AddHandler ctrl.Validating, AddressOf txtTanka_Validating
                    Case "txtKin"
                        AddHandler ctrl.Validating, AddressOf txtKin_Validating
                End Select

                '共通
                AddHandler ctrl.KeyDown, AddressOf BodyCtrl_KeyDown
            End If
        Next

        'ユーザー設定取得
        Me.SetSetting()
    End Sub

    ''' <summary>得意先を再設定する</summary>
    Public Sub SetTokuisaki()
        ' Reads the customer row the main form currently holds; Nothing means no customer is
        ' chosen, and the block then shows grey placeholder text.
        Dim tokRow As DsData.TokRow = Me.ParentForm.TokRow
        If tokRow Is Nothing Then
            Me.lblTokNm1.Text = "得意先名１"
            Me.lblTokNm2.Text = "得意先名２"
            Me.lblTokKeisho.Text = "敬称"
            Me.pnlTok.ForeColor = System.Drawing.Color.DarkGray
        Else
            Me.lblTokNm1.Text = tokRow.TokNm1
            Me.lblTokNm2.Text = tokRow.TokNm2
            Me.lblTokKeisho.Text = tokRow.TokKeisho
            Me.pnlTok.ForeColor = System.Drawing.Color.Black
        End If

        ' The honorific label follows the last filled name line: with TokNm2 empty it moves up to
        ' TokNm1's row, otherwise it sits on TokNm2's row.
        Dim p As Point = Me.lblTokKeisho.Location
        If String.IsNullOrEmpty(Me.lblTokNm2.Text) Then
            p.Y = Me.lblTokNm1.Location.Y
        Else
            p.Y = Me.lblTokNm2.Location.Y
        End If
        Me.lblTokKeisho.Location = p
    End Sub

    ''' <summary>自社を再設定する</summary>
    Public Sub SetJisha()
        ' With no company row, grey placeholders are shown; otherwise the postal code gets a 〒
        ' prefix, and TEL/FAX lines are blank when their values are empty.
        Dim jishaRow As DsData.JishaRow = Me.ParentForm.JishaRow
        If jishaRow Is Nothing Then
            Me.lblJishaNm1.Text = "自社名１"
            Me.lblJishaNm2.Text = "自社名２"
            Me.lblJishaYubinNo.Text = "郵便"
            Me.lblJishaAdr1.Text = "住所１"
            Me.lblJishaAdr2.Text = "住所２"
            Me.lblJishaTel.Text = "TEL "
            Me.lblJishaFax.Text = "FAX "
            Me.lblJishaFurikomisaki.Text = "【振込先】"
            Me.pnlJisha.ForeColor = System.Drawing.Color.DarkGray
            Me.pnlJishaSub.ForeColor = System.Drawing.Color.DarkGray
        Else
            With jishaRow
                Me.lblJishaNm1.Text = .JishaNm1
                Me.lblJishaNm2.Text = .JishaNm2
                Me.lblJishaYubinNo.Text = "〒" & .JishaYubinNo
                Me.lblJishaAdr1.Text = .JishaAddr1
                Me.lblJishaAdr2.Text = .JishaAddr2
                Me.lblJishaTel.Text = If(String.IsNullOrEmpty(.JishaTel), String.Empty, "TEL " & .JishaTel)
                Me.lblJishaFax.Text = If(String.IsNullOrEmpty(.JishaFax), String.Empty, "FAX " & .JishaFax)
                Me.lblJishaFurikomisaki.Text = If(String.IsNullOrEmpty(.FurikomiStr), String.Empty, .FurikomiStr)
                Me.pnlJisha.ForeColor = System.Drawing.Color.Black
                Me.pnlJishaSub.ForeColor = System.Drawing.Color.Black
            End With
        End If
    End Sub

    ''' <summary>請求を再設定する</summary>
    Public Sub SetSeikyu()
        ' BunshoCd = -1 marks an invoice not yet saved. TokCd = -1 marks one with no linked
        ' customer, so its tax settings come from the user settings instead of the customer row.
        Dim hedRow As DsData.SeikyuHedRow = Me.ParentForm.SeikyuHedRow

        '⇒総額による計算の為、請求日項目設定後に請求項目を設定する
        '⇒総額による計算に必要なデータを先に設定する

        'データクラス初期化
        If hedRow.BunshoCd = -1 Then
            '新規入力

            If hedRow.TokCd = -1 Then
                'どの得意先にも紐付かない

                '設定,初期化
                Me._iZeiKbn = Setting.Instance.ZeiKbn.Cd
                Me._iZeiMarumeKbn = Setting.Instance.ZeiMarumeKbn.Cd
                Me._iKinMarumeKbn = Setting.Instance.KinMarumeKbn.Cd
                Me._dZeiritu = Me.GetZeiritu(Now.Date)
            Else
                '得意先発行側

                '設定,初期化
                With Me.ParentForm.TokRow
                    Me._iZeiKbn = .ZeiKbn
                    Me._iZeiMarumeKbn = .ZeiMarumeKbn
                    Me._iKinMarumeKbn = .KinMarumeKbn
                End With
                Me._dZeiritu = Me.GetZeiritu(Now.Date)
            End If

        Else
            '編集
            Me._iZeiKbn = hedRow.ZeiKbn
            Me._iZeiMarumeKbn = hedRow.ZeiMarumeKbn
            Me._iKinMarumeKbn = hedRow.KinMarumeKbn
            ' An existing invoice takes its rate from its own saved date, so reopening an old
            ' invoice keeps the rate that applied on that date.
            Me._dZeiritu = Me.GetZeiritu(hedRow.BunshoDate)
        End If
        ' The tax fields are filled before the date is assigned. Assigning dtpSeikyuDate.Value
        ' raises dtpSeikyuDate_ValueChanged, which recalculates only when the date's rate differs
        ' from _dZeiritu.
        Me.SetZeiLabelStr()

        '請求日と件名とお知らせ文
        If hedRow.BunshoCd = -1 Then
            ' A new invoice gets today's date, matching the rate fetched for Now.Date above.
            Me.dtpSeikyuDate.Value = Now.Date
            Me.txtSeiKenmei.Text = String.Empty
            Me.lblAnnai.Text = Setting.Instance.SeikyuAnnaiStr
        Else
            Me.dtpSeikyuDate.Value = hedRow.BunshoDate.Date
            Me.txtSeiKenmei.Text = hedRow.Kenmei
            Me.lblAnnai.Text = hedRow.AnnaiStr
        End If

        '明細
        Dim dtBody As DsData.SeikyuBodyDataTable = Me.ParentForm.Data.SeikyuBody
        Dim bodyRow As DsData.SeikyuBodyRow
        ' Every screen row 1..BODY_MAXROW is looked up by key (BunshoKbn, BunshoCd, GyoNo = row
        ' number). A row with no data row is cleared, so leftovers from a previous invoice never
        ' remain.
        For i As Integer = 1 To BODY_MAXROW
            Dim txtNo As CsTextBox = Me.FindBodyControl(Of CsTextBox)("txtNo", i)
            Dim txtHinNm As CsTextBox = Me.FindBodyControl(Of CsTextBox)("txtHinNm", i)
            Dim txtSuu As CsNumericTextBox = Me.FindBodyControl(Of CsNumericTextBox)("txtSuu", i)
            Dim txtTani As CsTextBox = Me.FindBodyControl(Of CsTextBox)("txtTani", i)
            Dim txtTanka As CsNumericTextBox = Me.FindBodyControl(Of CsNumericTextBox)("txtTanka", i)
            Dim txtKin As CsNumericTextBox = Me.FindBodyControl(Of CsNumericTextBox)("txtKin", i)

            bodyRow = dtBody.FindByBunshoKbnBunshoCdGyoNo(hedRow.BunshoKbn, hedRow.BunshoCd, i)
            If bodyRow Is Nothing Then
                txtNo.Text = String.Empty
                txtHinNm.Text = String.Empty
                txtSuu.ValueIsNull = True
                txtTani.Text = String.Empty
                txtTanka.ValueIsNull = True
                txtKin.ValueIsNull = True
            Else
                txtNo.Text = bodyRow.NoStr
                txtHinNm.Text = bodyRow.HinNm
                txtTani.Text = bodyRow.MeiTani
                ' Database nulls become empty numeric boxes (ValueIsNull) rather than zero, so a
                ' blank quantity stays visibly blank.
                If bodyRow.IsMeiSuuNull Then
                    txtSuu.ValueIsNull = True
                Else
                    txtSuu.Value = bodyRow.MeiSuu
                End If
                If bodyRow.IsMeiTankaNull Then
                    txtTanka.ValueIsNull = True
                Else
                    txtTanka.Value = bodyRow.MeiTanka
                End If
                If bodyRow.IsMeiKinNull Then
                    txtKin.ValueIsNull = True
                Else
                    txtKin.Value = bodyRow.MeiKin
                End If
            End If
        Next

        '小計と消費税と合計
        If hedRow.BunshoCd = -1 Then
            ' A new invoice starts with empty subtotal and tax and a total of 0.
            Me.txtShokei.ValueIsNull = True
            Me.txtZei.ValueIsNull = True
            Me.txtGokei.Value = 0
        Else
            ' The saved category decides the layout. For ZeiNukiKin 10000 and ZeiKin 1000: Soto
            ' shows 10000 / 1000 / 11000; Uchi shows 11000 / empty / 11000; Nashi shows 10000 / 0
            ' / 10000.
            Select Case hedRow.ZeiKbn
                Case ZeiKbn.Nashi.Cd
                    Me.txtShokei.Value = hedRow.ZeiNukiKin
                    Me.txtZei.Value = 0
                    Me.txtGokei.Value = hedRow.ZeiNukiKin
                Case ZeiKbn.Uchi.Cd
                    Me.txtShokei.Value = hedRow.ZeiNukiKin + hedRow.ZeiKin
                    Me.txtZei.ValueIsNull = True
                    Me.txtGokei.Value = hedRow.ZeiNukiKin + hedRow.ZeiKin
                Case ZeiKbn.Soto.Cd
                    Me.txtShokei.Value = hedRow.ZeiNukiKin
                    Me.txtZei.Value = hedRow.ZeiKin
                    Me.txtGokei.Value = hedRow.ZeiNukiKin + hedRow.ZeiKin
            End Select
        End If
        ' The large total label wraps the total box's displayed text, so a box showing 11,000
        ' gives \11,000-.
        Me.lblGokei.Text = String.Format("\{0}-", Me.txtGokei.Text)
    End Sub

    ''' <summary>データをDataTableにコミットする</summary>
    Public Sub EntryToDataTable()
        Dim hedRow As DsData.SeikyuHedRow = Me.ParentForm.SeikyuHedRow

        '請求日
        hedRow.BunshoDate = Me.dtpSeikyuDate.Value.Date

        '件名
        hedRow.Kenmei = Me.txtSeiKenmei.Text

        'お知らせ文
        hedRow.AnnaiStr = Me.lblAnnai.Text

        ' The rounding and category values saved here are the ones SetSeikyu reads back when the
        ' invoice is edited again.
        hedRow.ZeiKbn = Me._iZeiKbn
        hedRow.ZeiMarumeKbn = Me._iZeiMarumeKbn
        hedRow.KinMarumeKbn = Me._iKinMarumeKbn

        '消費税
        Select Case Me._iZeiKbn
            Case ZeiKbn.Uchi.Cd
                ' For tax-inclusive invoices only the total is trusted. The pre-tax part comes
                ' from CalcKomiToNuki and the tax is the remainder, so the two always add up to
                ' the total exactly.
                hedRow.ZeiNukiKin = Me.CalcKomiToNuki(Me.txtGokei.Value)
                hedRow.ZeiKin = Me.txtGokei.Value - hedRow.ZeiNukiKin
            Case ZeiKbn.Nashi.Cd, ZeiKbn.Soto.Cd
                hedRow.ZeiNukiKin = Me.txtShokei.Value
                hedRow.ZeiKin = Me.txtZei.Value
        End Select

        '明細
        Dim arr() As DsData.SeikyuBodyRow = hedRow.GetSeikyuBodyRows
        ' The rows are collected into an array first, so deleting them does not disturb the loop.
        ' Saved rows are marked Deleted, so printing can take its lines back out (cmdPrint_Click).
        Dim row As System.Data.DataRow
        ' Deleting rather than reusing means every save rebuilds the body rows from the screen, so
        ' moved or cleared rows leave no stale data.
        For Each row In arr
            row.Delete()
        Next row

        Dim dtBody As DsData.SeikyuBodyDataTable = Me.ParentForm.Data.SeikyuBody
        Dim bodyRow As DsData.SeikyuBodyRow
        For i As Integer = 1 To BODY_MAXROW
            Dim txtNo As CsTextBox = Me.FindBodyControl(Of CsTextBox)("txtNo", i)
            Dim txtHinNm As CsTextBox = Me.FindBodyControl(Of CsTextBox)("txtHinNm", i)
            Dim txtTani As CsTextBox = Me.FindBodyControl(Of CsTextBox)("txtTani", i)
            Dim txtTanka As CsNumericTextBox = Me.FindBodyControl(Of CsNumericTextBox)("txtTanka", i)
            Dim txtSuu As CsNumericTextBox = Me.FindBodyControl(Of CsNumericTextBox)("txtSuu", i)
            Dim txtKin As CsNumericTextBox = Me.FindBodyControl(Of CsNumericTextBox)("txtKin", i)

            ' The fields are filled first so the emptiness test below sees only user input; the
            ' key columns are set after that test.
            bodyRow = dtBody.NewSeikyuBodyRow
            bodyRow.NoStr = txtNo.Text
            bodyRow.HinNm = txtHinNm.Text
            bodyRow.MeiTani = txtTani.Text
            ' Empty numeric boxes leave the column as DBNull, which SetSeikyu turns back into an
            ' empty box.
            If Not txtSuu.ValueIsNull Then bodyRow.MeiSuu = txtSuu.Value
            If Not txtTanka.ValueIsNull Then bodyRow.MeiTanka = txtTanka.Value
            If Not txtKin.ValueIsNull Then bodyRow.MeiKin = txtKin.Value

            '全ての項目が空の行はスキップ
            Dim rowIsAllEmpty As Boolean = True
            ' DBNull and empty strings both give an empty ToString, so a row where nothing was
            ' typed is skipped and not stored.
            For Each field As Object In bodyRow.ItemArray
                If Not String.IsNullOrEmpty(field.ToString) Then
                    rowIsAllEmpty = False
                    Exit For
                End If
            Next
            If rowIsAllEmpty Then
                bodyRow = Nothing
                Continue For
            End If

            bodyRow.BunshoKbn = hedRow.BunshoKbn
            bodyRow.BunshoCd = hedRow.BunshoCd
            ' GyoNo keeps the screen row number, not a packed count. If rows 1, 2 and 4 are
            ' filled, they are saved as 1, 2 and 4, and the gap at row 3 survives a reload.
            bodyRow.GyoNo = i
            dtBody.AddSeikyuBodyRow(bodyRow)
        Next
    End Sub

    ''' <summary>ユーザー設定を取得する</summary>
    Public Sub SetSetting()
        'お知らせ文
        Me.lblAnnai.Text = Setting.Instance.SeikyuAnnaiStr

        ' Applies the user settings to controls that already exist, so it can run again after the
        ' settings change and not only from Initialize.
        With Me.pnlBody
            'コントロール既存の値の表示が遅い(スクロールバーの表示が遅れて表示される)ので、
            'ループ中は非表示にする
            .Visible = False
            Try
                Dim ctrlInfo As ControlInfo
                Dim ctrlOwnerDraw As IBodyColorOwnerDraw
                ' Each control's role comes from parsing its name via ControlInfo. Header cells
                ' get header colours, even-numbered body rows (2, 4, 6...) get the alternate
                ' background, and every owner-drawn cell gets the line colour.
                For Each ctrl As Control In .Controls
                    ctrlInfo = ControlInfo.GetControlInfo(ctrl.Name)
                    If TypeOf ctrl Is IBodyColorOwnerDraw Then
                        ctrlOwnerDraw = DirectCast(ctrl, IBodyColorOwnerDraw)

                        '背景色
                        If ctrlInfo.IsMidashi Then
                            'タイトル行
                            ctrlOwnerDraw.ForeColor = Setting.Instance.BodyColor.HeaderForeColor
                            ' Odd body rows keep whatever background they already have; only even
                            ' rows are painted.
                            ctrlOwnerDraw.BackColor = Setting.Instance.BodyColor.HeaderBackColor
                        ElseIf ctrlInfo.IsBody AndAlso ctrlInfo.Index Mod 2 = 0 Then
                            '2行毎の網掛部分
                            ctrlOwnerDraw.BackColor = Setting.Instance.BodyColor.AlternateBackColor
                        End If
                        '線色
                        ctrlOwnerDraw.BorderColor = Setting.Instance.BodyColor.LineColor
                    End If

                    If ctrlInfo.IsBody Then
                        Select Case ctrlInfo.Name
                            Case "txtTanka"
                                ' Decimal places for unit price and quantity come from the
                                ' settings and apply to every row.
                                DirectCast(ctrl, CsNumericTextBox).DecimalPlaces = Setting.Instance.DecPlacesTanka
                            Case "txtSuu"
                                DirectCast(ctrl, CsNumericTextBox).DecimalPlaces = Setting.Instance.DecPlacesSuu
                        End Select
                    End If
                Next
            Finally
                ' In Finally so the panel is shown again even if applying a setting throws.
                .Visible = True
            End Try
        End With
    End Sub

    ''' <summary>各コントロールの値をOriginalStringにコピーする(値が変更されているタイミングでコピーすると値エラー発生)</summary>
    Public Sub SetOriginalValue()
        ' When the date picker's text is empty, the parent container is shown first, before the
        ' current values are copied as the originals.
        If String.IsNullOrEmpty(Me.dtpSeikyuDate.Text) Then
            Me.Parent.Show()
        End If
        ' Call after SetSeikyu has filled the screen; later IsOriginalValueChanged calls compare
        ' against this snapshot.
        Me._ctrlModifiedCheck.SetOriginalValue()
    End Sub
    ''' <summary>各コントロールの値が変更されているかを返す</summary>
    Public Function IsOriginalValueChanged() As Boolean
        Return Me._ctrlModifiedCheck.IsOriginalValueChanged()
    End Function


    Private Sub Uc_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SetStyle(ControlStyles.DoubleBuffer, True) 'ダブルバッファリングを有効にする
        Me.SetStyle(ControlStyles.UserPaint, True) 'ユーザーコード描画を有効にする
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True) 'WM_PAINTメッセージの前に背景を塗りつぶす
    End Sub

    Private Sub TokClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Cancelling the dialog leaves everything as it was; the Using block still disposes the
        ' dialog on Exit Sub.
        Using dlg As New FrmTokDialog(Me.ParentForm, Me.ParentForm.SeikyuHedRow.TokCd)
            If dlg.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub
        End Using

        ' TokRow is read only after TokDataChanged, so the comparisons below use the customer
        ' chosen in the dialog.
        Me.ParentForm.TokDataChanged()

        Dim tokRow As DsData.TokRow = Me.ParentForm.TokRow
        ' Compared before the field is overwritten. A change in amount rounding recomputes every
        ' row amount and also forces the total recalculation below, because the row amounts it
        ' sums have changed.
        Dim kinMarumeChanged As Boolean = (Me._iKinMarumeKbn <> tokRow.KinMarumeKbn)
        '金額丸め区分
        If kinMarumeChanged Then
            '明細金額の再計算
            Me._iKinMarumeKbn = tokRow.KinMarumeKbn
            For i As Integer = 1 To BODY_MAXROW
                Me.SetBodyCaclKingaku(i)
            Next
        End If

        '消費税など、小計と消費税と合計
        If kinMarumeChanged _
            OrElse Me._iZeiKbn <> tokRow.ZeiKbn _
            OrElse Me._iZeiMarumeKbn <> tokRow.ZeiMarumeKbn Then
            '消費税の再計算

            Me._iZeiKbn = tokRow.ZeiKbn
            ' Both tax fields are updated before SetTotalCalcKingaku so the new category and
            ' rounding are used in the total.
            Me._iZeiMarumeKbn = tokRow.ZeiMarumeKbn

            Me.SetTotalCalcKingaku()
            Me.SetZeiLabelStr()
        End If
    End Sub

    Private Sub JishaClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The dialog result is not checked, so JishaDataChanged runs after every close, even a
        ' cancel.
        Using dlg As New FrmJishaListDialog(Me.ParentForm, Me.ParentForm.SeikyuHedRow.JishaCd)
            dlg.ShowDialog()
        End Using
        Me.ParentForm.JishaDataChanged()
    End Sub

    Private Sub lblAnnai_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblAnnai.Click
        Using dlg As New FrmSeikyuAnnaiDialog(Me.lblAnnai.Text)
            ' The notice text changes only on OK; the dialog starts from the current label text.
            If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                Me.lblAnnai.Text = dlg.AnnnaiStr
            End If
        End Using
    End Sub

    Private Sub dtpSeikyuDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpSeikyuDate.ValueChanged
        '請求日の変更時に消費税の再計算とラベル表示を行う

        Dim zeiritu As Decimal = Me.GetZeiritu(Me.dtpSeikyuDate.Value)
        ' Moving the date within the same rate period changes nothing; only a change of rate
        ' recomputes the totals and tax label.
        If Me._dZeiritu <> zeiritu Then
            Me._dZeiritu = zeiritu
            Me.SetTotalCalcKingaku()
            Me.SetZeiLabelStr()
        End If
    End Sub

    ''' <summary>
    ''' The row amount is recomputed from quantity and price first, then the totals; a False from
    ''' either cancels validation and keeps focus in the box.
    ''' </summary>
    Private Sub txtSuu_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        Dim ctrlInfo As ControlInfo = ControlInfo.GetControlInfo(DirectCast(sender, Control).Name)
        e.Cancel = Not Me.SetBodyCaclKingaku(ctrlInfo.Index)
        ' The total is recalculated only if the row step succeeded, so a failed row never flows
        ' into the totals.
        If Not e.Cancel Then e.Cancel = Not Me.SetTotalCalcKingaku()
    End Sub

    Private Sub txtTanka_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        Dim ctrlInfo As ControlInfo = ControlInfo.GetControlInfo(DirectCast(sender, Control).Name)
        e.Cancel = Not Me.SetBodyCaclKingaku(ctrlInfo.Index)
        If Not e.Cancel Then e.Cancel = Not Me.SetTotalCalcKingaku()
    End Sub

    ''' <summary>
    ''' An amount typed directly needs no row recalculation, only new totals.
    ''' </summary>
    Private Sub txtKin_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        e.Cancel = Not Me.SetTotalCalcKingaku()
    End Sub

    Private Sub txtZei_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtZei.Validating
        ' The tax box doubles as the tax-category switch. Empty means inclusive, zero means no
        ' tax, and any other value means exclusive. This matches how SetSeikyu fills txtZei for
        ' each category, so clearing the box turns an exclusive invoice into an inclusive one.
        ' Only a typed change counts: an empty or zero box that is passed through keeps the category.
        If Not Me.txtZei.Modified Then
        ElseIf Me.txtZei.ValueIsNull Then
            Me._iZeiKbn = ZeiKbn.Uchi.Cd
        ElseIf Me.txtZei.Value = 0 Then
            Me._iZeiKbn = ZeiKbn.Nashi.Cd
        Else
            Me._iZeiKbn = ZeiKbn.Soto.Cd
        End If
        ' Clearing Modified means leaving the box again without typing keeps the category just
        ' chosen.
        Me.txtZei.Modified = False
        Me.SetZeiLabelStr()

        ' Runs on every exit from the box, typed or not, and its result is ignored here, so
        ' leaving the tax box is never cancelled.
        Me.SetTotalCalcKingaku()
    End Sub

    Private Sub BodyRowMenu_Opened(ByVal sender As Object, ByVal e As EventArgs)
        Dim menu As ContextMenuStrip = DirectCast(sender, ContextMenuStrip)
        Dim bodyCtrl As Control = menu.SourceControl
        Dim ctrlInfo As ControlInfo = ControlInfo.GetControlInfo(bodyCtrl.Name)

        ' Row 1 cannot move up and row BODY_MAXROW cannot move down; delete (item 2) is always
        ' enabled.
        menu.Items(0).Enabled = Not ctrlInfo.Index = 1
        menu.Items(1).Enabled = Not ctrlInfo.Index = BODY_MAXROW
    End Sub
End Class
