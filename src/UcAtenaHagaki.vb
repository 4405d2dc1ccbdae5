''' <summary>
''' Fills two panels of labels from rows held by the parent FrmMain: pnlTok from TokRow and pnlJisha
''' from JishaRow. When a row is Nothing, SetTokuisaki and SetJisha show fixed placeholder text in
''' dark gray instead. Initialize must run before clicks do anything, because it wires each label
''' and its panel to TokClick or JishaClick; every extra call attaches the handlers again. The click
''' handlers open a dialog keyed by a code from the parent's SeikyuHedRow, then notify the parent,
''' which is left to refresh these labels.
''' </summary>
Public Class UcAtenaHagaki

    ''' <summary>
    ''' 親フォーム取得
    ''' </summary>
    Public Shadows ReadOnly Property ParentForm() As FrmMain
        Get
            ' Shadows hides the base ParentForm so callers get FrmMain directly; CType throws
            ' InvalidCastException on a host form of another type and yields Nothing when there is
            ' no parent form.
            Return CType(MyBase.ParentForm, FrmMain)
        End Get
    End Property

    ''' <summary>
    ''' （初期化）
    ''' </summary>
    Public Sub Initialize()

        ' Each label takes its own clicks instead of passing them to the panel under it, so every
        ' label is wired as well, making a click anywhere in the area open the dialog.
        AddHandler pnlTok.Click, AddressOf TokClick
        AddHandler lblTokYubinNo.Click, AddressOf TokClick
        AddHandler lblTokAdr1.Click, AddressOf TokClick
        AddHandler lblTokAdr2.Click, AddressOf TokClick
        AddHandler lblTokNm1.Click, AddressOf TokClick
        AddHandler lblTokNm2.Click, AddressOf TokClick
        AddHandler lblTokKeisho.Click, AddressOf TokClick

        AddHandler pnlJisha.Click, AddressOf JishaClick
        AddHandler lblSeikyuHagakiAnnaiStr.Click, AddressOf JishaClick
        AddHandler lblJishaYubinNo.Click, AddressOf JishaClick
        AddHandler lblJishaAdr1.Click, AddressOf JishaClick
        AddHandler lblJishaAdr2.Click, AddressOf JishaClick
        AddHandler lblJishaNm1.Click, AddressOf JishaClick
        AddHandler lblJishaNm2.Click, AddressOf JishaClick
        AddHandler lblJishaTel.Click, AddressOf JishaClick
        AddHandler lblJishaFax.Click, AddressOf JishaClick

    End Sub

    ''' <summary>
    ''' （得意先をセット）
    ''' </summary>
    Public Sub SetTokuisaki()

        Dim tokuisakiRow As DsData.TokRow = Me.ParentForm.TokRow
        Dim myPnt As Point

        If tokuisakiRow Is Nothing Then
            lblTokYubinNo.Text = "〒"
            lblTokAdr1.Text = "住所１"
            lblTokAdr2.Text = "住所２"
            lblTokNm1.Text = "得意先名１"
            lblTokNm2.Text = "得意先名２"
            lblTokKeisho.Text = "敬称"
            ' Labels that keep the default ForeColor inherit it from the panel, so gray marks the
            ' whole block as placeholder text.
            pnlTok.ForeColor = Color.DarkGray
        Else
            lblTokYubinNo.Text = "〒" & tokuisakiRow.TokYubinNo
            lblTokAdr1.Text = tokuisakiRow.TokAddr1
            lblTokAdr2.Text = tokuisakiRow.TokAddr2
            lblTokNm1.Text = tokuisakiRow.TokNm1
            lblTokNm2.Text = tokuisakiRow.TokNm2
            lblTokKeisho.Text = tokuisakiRow.TokKeisho
            pnlTok.ForeColor = Color.Black
        End If
        ' The Keisho label keeps its X but moves to the row of the last filled name line: an empty
        ' TokNm2 puts it beside TokNm1, otherwise beside TokNm2. Point is a structure, so a copy
        ' is edited and assigned back.
        myPnt = lblTokKeisho.Location
        If String.IsNullOrEmpty(lblTokNm2.Text) Then
            myPnt.Y = lblTokNm1.Location.Y
        Else
            myPnt.Y = lblTokNm2.Location.Y
        End If
        lblTokKeisho.Location = myPnt

    End Sub

    ''' <summary>
    ''' （自社をセット）
    ''' </summary>
    Public Sub SetJisha()

        Dim jishaRow As DsData.JishaRow = Me.ParentForm.JishaRow

        If jishaRow Is Nothing Then
            lblSeikyuHagakiAnnaiStr.Text = "ハガキ請求書案内文"
            lblJishaNm1.Text = "自社名１"
            lblJishaNm2.Text = "自社名２"
            lblJishaYubinNo.Text = "郵便"
            lblJishaAdr1.Text = "住所１"
            lblJishaAdr2.Text = "住所２"
            lblJishaTel.Text = "TEL "
            lblJishaFax.Text = "FAX "
            pnlJisha.ForeColor = Color.DarkGray
        Else
            lblSeikyuHagakiAnnaiStr.Text = jishaRow.SeikyuHagakiAnnaiStr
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

    ''' <summary>
    ''' （Load）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Uc_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '再描画最適化
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        ' DoubleBuffer only takes effect with UserPaint and AllPaintingInWmPaint also set.
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

    End Sub

    ''' <summary>
    ''' （得意先クリック）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub TokClick(ByVal sender As Object, ByVal e As System.EventArgs)

        Using dlg As New FrmTokDialog(Me.ParentForm, Me.ParentForm.SeikyuHedRow.TokCd)
            ' Only OK leads on to TokDataChanged; returning inside Using still disposes the
            ' dialog.
            If dlg.ShowDialog() <> DialogResult.OK Then
                Return
            End If
        End Using

        Me.ParentForm.TokDataChanged()

    End Sub

    ''' <summary>
    ''' （自社クリック）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub JishaClick(ByVal sender As Object, ByVal e As System.EventArgs)

        Using dlg As New FrmJishaListDialog(Me.ParentForm, Me.ParentForm.SeikyuHedRow.JishaCd)
            ' The result is ignored, so JishaDataChanged runs after every close, cancel included.
            dlg.ShowDialog()
        End Using

        Me.ParentForm.JishaDataChanged()

    End Sub

End Class
