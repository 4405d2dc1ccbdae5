' A user control that shows the customer block and the own-company block from the parent FrmMain,
' and edits three text boxes that map to the header row's OkurijoTitleStr, OkurijoAnnaiStr and
' OkurijoMemoStr. Initialize must run first, because it creates the change tracker and wires the
' click handlers. The text boxes are filled from Setting defaults or from the header row
' (SetSetting, SetSeikyu) and copied back by EntryToDataTable. Clicking either block opens a
' selection dialog, then asks FrmMain to refresh that data.
Imports KantanSeikyusho.CsControl

Public Class UcOkurijo

#Region "プロパティー"
    ''' <summary>
    ''' Created by Initialize and holds only the three text boxes, so the customer and company
    ''' labels never count as changes. Until Initialize runs it is Nothing, so SetOriginalValue and
    ''' IsOriginalValueChanged would fail.
    ''' </summary>
    Private _ctrlModifiedCheck As ModifiedCheckControls

    ''' <summary>
    ''' Shadows the base property so callers reach FrmMain members such as TokRow, JishaRow and
    ''' SeikyuHedRow; the cast throws if the control is hosted on another form type.
    ''' </summary>
    Public Shadows ReadOnly Property ParentForm As FrmMain
        Get
            Return CType(MyBase.ParentForm, FrmMain)
        End Get
    End Property
#End Region

#Region "コントロール初期化"
    Public Sub Initialize()
        _ctrlModifiedCheck = New ModifiedCheckControls()
        With _ctrlModifiedCheck
            .Items.Add(txtOkurijoTitleStr)
            .Items.Add(txtOkurijoAnnaiStr)
            .Items.Add(txtOkurijoMemoStr)
        End With

        ' The panel and every label inside it share one handler, so a click anywhere on the block
        ' opens the same dialog.
        AddHandler pnlTok.Click, AddressOf TokClick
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

#End Region

#Region "得意先、自社ラベル設定"
    Public Sub SetTokuisaki()
        Dim tokRow = ParentForm.TokRow

        ' With no customer row, placeholder captions in dark gray mark where the block prints.
        If tokRow Is Nothing Then
            lblTokNm1.Text = "得意先名１"
            lblTokNm2.Text = "得意先名２"
            lblTokKeisho.Text = "敬称"
            pnlTok.ForeColor = Color.DarkGray
        Else
            lblTokNm1.Text = tokRow.TokNm1
            lblTokNm2.Text = tokRow.TokNm2
            lblTokKeisho.Text = tokRow.TokKeisho
            pnlTok.ForeColor = Color.Black
        End If

        ' Point is a structure, so a copy is edited and assigned back. The honorific moves to the
        ' Y of the last non-empty name line: an empty second name puts it beside the first name,
        ' and X stays unchanged.
        Dim p As Point = lblTokKeisho.Location

        If String.IsNullOrEmpty(lblTokNm2.Text) Then
            p.Y = lblTokNm1.Location.Y
        Else
            p.Y = lblTokNm2.Location.Y
        End If

        lblTokKeisho.Location = p

    End Sub

    Public Sub SetJisha()
        Dim row As DsData.JishaRow

        row = ParentForm.JishaRow

        If row Is Nothing Then
            lblJishaNm1.Text = "自社名１"
            lblJishaNm2.Text = "自社名２"
            lblJishaYubinNo.Text = "郵便"
            lblJishaAdr1.Text = "住所１"
            lblJishaAdr2.Text = "住所２"
            lblJishaTel.Text = "TEL "
            lblJishaFax.Text = "FAX "
            pnlJisha.ForeColor = Color.DarkGray
        Else
            lblJishaNm1.Text = row.JishaNm1
            lblJishaNm2.Text = row.JishaNm2
            ' Prefixes are added only to real data; the placeholders above already carry their own
            ' captions.
            lblJishaYubinNo.Text = "〒" & row.JishaYubinNo
            lblJishaAdr1.Text = row.JishaAddr1
            lblJishaAdr2.Text = row.JishaAddr2
            lblJishaTel.Text = "TEL " & row.JishaTel
            lblJishaFax.Text = "FAX " & row.JishaFax
            pnlJisha.ForeColor = Color.Black
        End If

    End Sub
#End Region

#Region "設定を初期値にセット"
    Public Sub SetSetting()
        txtOkurijoTitleStr.Text = Setting.Instance.SeikyuOkurijoTitleStr
        txtOkurijoAnnaiStr.Text = Setting.Instance.SeikyuOkurijoAnnaiStr
        txtOkurijoMemoStr.Text = Setting.Instance.SeikyuOkurijoMemoStr

    End Sub
#End Region

#Region "入力値をデータセットにセット"
    ''' <summary>
    ''' Overwrites the three fields on the current header row, which must not be Nothing.
    ''' </summary>
    Public Sub EntryToDataTable()
        Dim hedRow As DsData.SeikyuHedRow = ParentForm.SeikyuHedRow
        hedRow.OkurijoTitleStr = txtOkurijoTitleStr.Text
        hedRow.OkurijoAnnaiStr = txtOkurijoAnnaiStr.Text
        hedRow.OkurijoMemoStr = txtOkurijoMemoStr.Text
    End Sub
#End Region

#Region "コントロールの初期値保持"

    ''' <summary>
    ''' コントロールの初期値保持
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetOriginalValue()
        _ctrlModifiedCheck.SetOriginalValue()
    End Sub
#End Region

#Region "コントロールの現在値が初期値と異なるか判断する"

    ''' <summary>
    ''' 初期値から変更されているか返す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function IsOriginalValueChanged() As Boolean

        Return _ctrlModifiedCheck.IsOriginalValueChanged

    End Function
#End Region

#Region "イベントハンドラ"


    Private Sub Uc_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
    End Sub


    Private Sub TokClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Using frm As New FrmTokDialog(ParentForm, ParentForm.SeikyuHedRow.TokCd)
            ' A cancelled dialog exits early and skips TokDataChanged; leaving the Using block
            ' still disposes the form.
            If frm.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        End Using
        ParentForm.TokDataChanged()

    End Sub

    Private Sub JishaClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Using frm As New FrmJishaListDialog(ParentForm, ParentForm.SeikyuHedRow.JishaCd)
            ' Unlike the customer dialog, the result is ignored, so JishaDataChanged runs after
            ' every close.
            frm.ShowDialog()
        End Using
        ParentForm.JishaDataChanged()
    End Sub
#End Region

    ''' <summary>
    ''' 確定ヘッダをセットする
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetSeikyu()
        Dim hedRow As DsData.SeikyuHedRow = ParentForm.SeikyuHedRow

        ' A BunshoCd of -1 loads the same Setting defaults as SetSetting; any other value loads
        ' the texts already stored on the header row.
        If hedRow.BunshoCd = -1 Then

            txtOkurijoTitleStr.Text = Setting.Instance.SeikyuOkurijoTitleStr
            txtOkurijoAnnaiStr.Text = Setting.Instance.SeikyuOkurijoAnnaiStr
            txtOkurijoMemoStr.Text = Setting.Instance.SeikyuOkurijoMemoStr

        Else

            txtOkurijoTitleStr.Text = hedRow.OkurijoTitleStr
            txtOkurijoAnnaiStr.Text = hedRow.OkurijoAnnaiStr
            txtOkurijoMemoStr.Text = hedRow.OkurijoMemoStr

        End If

    End Sub
End Class
