''' <summary>
''' A user control that shows the customer address block and the own-company address block of the
''' current invoice header on its FrmMain host, and opens a selection dialog when either block is
''' clicked. Initialize must be called first to attach the click handlers. SetTokuisaki and SetJisha
''' read TokRow and JishaRow from the host form and fill the labels, falling back to gray
''' placeholder captions when a row is Nothing. After a dialog closes, the click handlers call the
''' host's TokDataChanged or JishaDataChanged rather than refreshing the labels themselves.
''' </summary>
Public Class UcAtenaFusho

    '---------------------------------------------------------------------
    '   初期化
    '---------------------------------------------------------------------
    Public Sub Initialize()

        '-- クリックイベント登録 ----------------------
        AddHandler pnlTok.Click, AddressOf TokClick
        ' Each label is registered as well as the panel, because a click on a child label raises
        ' only that label's Click and not the panel's.
        AddHandler lblTokYubinNo.Click, AddressOf TokClick
        AddHandler lblTokAdr1.Click, AddressOf TokClick
        AddHandler lblTokAdr2.Click, AddressOf TokClick
        AddHandler lblTokNm1.Click, AddressOf TokClick
        AddHandler lblTokNm2.Click, AddressOf TokClick
        AddHandler lblTokKeisho.Click, AddressOf TokClick

        AddHandler pnlJisha.Click, AddressOf JishaClick
        AddHandler lblJishaYubinNo.Click, AddressOf JishaClick
        AddHandler lblJishaAdr1.Click, AddressOf JishaClick
        AddHandler lblJishaAdr2.Click, AddressOf JishaClick
        AddHandler lblJishaNm1.Click, AddressOf JishaClick
        AddHandler lblJishaNm2.Click, AddressOf JishaClick
        AddHandler lblJishaTel.Click, AddressOf JishaClick
        AddHandler lblJishaFax.Click, AddressOf JishaClick

    End Sub

    '---------------------------------------------------------------------
    '   FrmMainへのキャスト
    '---------------------------------------------------------------------
    Public ReadOnly Property ParentForm() As FrmMain
        Get
            ' CType throws InvalidCastException when the host form is not a FrmMain, and yields
            ' Nothing before the control is placed on a form, so the members below need the
            ' control to sit on a FrmMain.
            Return CType(MyBase.ParentForm, FrmMain)
        End Get
    End Property


    '---------------------------------------------------------------------
    '   現在の請求書ヘッダ行に対し、宛名ラベルに得意先情報をセット
    '---------------------------------------------------------------------
    Public Sub SetTokuisaki()

        Dim tokRow As DsData.TokRow = ParentForm.TokRow

        ' With no customer row, placeholder captions are shown, and the panel's DarkGray ForeColor
        ' carries to any label that keeps its default colour.
        If tokRow Is Nothing Then
            lblTokYubinNo.Text = "〒"
            lblTokAdr1.Text = "住所１"
            lblTokAdr2.Text = "住所２"
            lblTokNm1.Text = "得意先名１"
            lblTokNm2.Text = "得意先名２"
            lblTokKeisho.Text = "敬称"
            pnlTok.ForeColor = Color.DarkGray

        Else
            ' The postal mark is always prefixed, so an empty postal code still shows "〒".
            lblTokYubinNo.Text = "〒" & tokRow.TokYubinNo
            lblTokAdr1.Text = tokRow.TokAddr1
            lblTokAdr2.Text = tokRow.TokAddr2
            lblTokNm1.Text = tokRow.TokNm1
            lblTokNm2.Text = tokRow.TokNm2
            lblTokKeisho.Text = tokRow.TokKeisho
            pnlTok.ForeColor = Color.Black
        End If

        '-- 敬称位置 -------------
        Dim pt As Point = lblTokKeisho.Location
        ' Only the Y of the honorific label moves, onto the last name line in use. For example, if
        ' TokNm2 is empty it lines up with name 1, and otherwise with name 2; the X is kept.
        If String.IsNullOrEmpty(lblTokNm2.Text) Then
            pt.Y = lblTokNm1.Location.Y
        Else
            pt.Y = lblTokNm2.Location.Y
        End If
        lblTokKeisho.Location = pt

    End Sub


    '---------------------------------------------------------------------
    '   現在の請求書ヘッダ行に対し、宛名ラベルに自社情報をセット
    '---------------------------------------------------------------------
    Public Sub SetJisha()

        Dim jishaRow As DsData.JishaRow = ParentForm.JishaRow

        ' The TEL and FAX prefixes stay in the placeholder text, so the layout matches the filled
        ' state.
        If jishaRow Is Nothing Then
            lblJishaNm1.Text = "自社名１"
            lblJishaNm2.Text = "自社名２"
            lblJishaYubinNo.Text = "郵便"
            lblJishaAdr1.Text = "住所１"
            lblJishaAdr2.Text = "住所２"
            lblJishaTel.Text = "TEL "
            lblJishaFax.Text = "FAX "
            pnlJisha.ForeColor = Color.DarkGray

        Else
            lblJishaNm1.Text = jishaRow.JishaNm1
            lblJishaNm2.Text = jishaRow.JishaNm2
            lblJishaYubinNo.Text = "〒" & jishaRow.JishaYubinNo
            lblJishaAdr1.Text = jishaRow.JishaAddr1
            lblJishaAdr2.Text = jishaRow.JishaAddr2
            lblJishaTel.Text = "TEL " & jishaRow.JishaTel
            lblJishaFax.Text = "FAX " & jishaRow.JishaFax
            pnlJisha.ForeColor = Color.Black
        End If

    End Sub

    '---------------------------------------------------------------------
    '   ユーザーコントロール読込時
    '---------------------------------------------------------------------
    Private Sub Uc_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'ダブルバッファリング、独自描画、WM_PAINTでの一括描画を有効にする
        SetStyle(ControlStyles.DoubleBuffer, True)
        ' These styles are set on Load, so painting before Load uses the default styles.
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)

    End Sub

    '---------------------------------------------------------------------
    '   クリックイベント
    '---------------------------------------------------------------------
    Private Sub TokClick(ByVal sender As Object, ByVal e As System.EventArgs)

        '-- 得意先ダイアログを表示 ----------------
        Using dlg As New FrmTokDialog(ParentForm, ParentForm.SeikyuHedRow.TokCd)

            ' Any result other than OK leaves the Sub before TokDataChanged, so the display is
            ' untouched; Using still disposes the dialog on the early exit.
            If dlg.ShowDialog <> Windows.Forms.DialogResult.OK Then

                '-- キャンセル時は何もしない --------
                Exit Sub

            End If

        End Using

        '-- 宛名表示を変更する ---------------------
        ParentForm.TokDataChanged()

    End Sub

    Private Sub JishaClick(ByVal sender As Object, ByVal e As EventArgs)

        '-- 自社ダイアログを表示 ----------------
        Using dlg As New FrmJishaListDialog(ParentForm, ParentForm.SeikyuHedRow.JishaCd)
            ' The dialog result is ignored, so JishaDataChanged runs however the dialog was
            ' closed.
            dlg.ShowDialog()
        End Using

        '-- 宛名表示を変更する ---------------
        ParentForm.JishaDataChanged()

    End Sub

End Class
