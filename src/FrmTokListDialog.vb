' Lists customer rows from the main form's data in a grid, narrowed by a row of kana radio
' buttons, and lets the user pick one. Loading the form checks the "All" button, which raises the
' shared CheckedChanged handler; that handler recolours the buttons and calls SetData to rebuild
' the grid. Each grid row carries its customer code in Tag, and Select copies the current row's
' code into the main form's SeikyuHedRow before closing with OK, while Close returns Cancel.
Imports KantanSeikyusho.DsData
Imports KantanSeikyusho.Common.Tool

Public Class FrmTokListDialog

    ''' <summary>
    ''' Set once by the constructor. It supplies Data.Tok for the list and receives the chosen code,
    ''' so it must not be Nothing.
    ''' </summary>
    Private _mainForm As FrmMain


    ' カナ検索の選択ボタン色
    Private Shared ReadOnly TOKSEARCH_COL_DEF As System.Drawing.Color = System.Drawing.Color.LightSalmon
    ''' <summary>
    ''' ACT marks the checked kana button and DEF marks every other button in pnlTreeViewSearch.
    ''' </summary>
    Private Shared ReadOnly TOKSEARCH_COL_ACT As System.Drawing.Color = System.Drawing.Color.Tomato

    ''' <summary>
    ''' 得意先情報一覧ダイアログ
    ''' </summary>
    ''' <param name="mainForm"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal mainForm As FrmMain)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me._mainForm = mainForm
    End Sub

    Private Sub Frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Initialize()

        ' Checking this button raises rdoTokKana_CheckedChanged, which is what first fills the
        ' grid.
        Me.rdoTokKana_All.Checked = True

    End Sub


    Private Sub cmdSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelect.Click

        ' With no current cell the click does nothing and the dialog stays open. The Tag read
        ' below is the TokCd stored by SetData.
        If Not Me.grdList.CurrentCell Is Nothing Then

            ' 選択された行の得意先コードをセット
            Me._mainForm.SeikyuHedRow.TokCd = CInt(Me.grdList.CurrentRow.Tag)

            '閉じる
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        ' Setting DialogResult on a modal form closes it.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub


    ''' <summary>
    ''' カナ条件判定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdoTokKana_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        rdoTokKana_Other.CheckedChanged, rdoTokKana_Wa.CheckedChanged, rdoTokKana_Ra.CheckedChanged, rdoTokKana_Ya.CheckedChanged, rdoTokKana_Ma.CheckedChanged, _
        rdoTokKana_Ha.CheckedChanged, rdoTokKana_Na.CheckedChanged, rdoTokKana_Ta.CheckedChanged, rdoTokKana_Sa.CheckedChanged, rdoTokKana_Ka.CheckedChanged, rdoTokKana_A.CheckedChanged, rdoTokKana_All.CheckedChanged

        ' A switch raises the event twice, once for the button losing its check and once for the
        ' one gaining it. Skipping the unchecked one makes SetData run once per switch.
        If CType(sender, RadioButton).Checked = False Then
            Exit Sub
        End If

        ' Only radio buttons placed directly in the panel are recoloured.
        For Each c As Control In Me.pnlTreeViewSearch.Controls
            If TypeOf (c) Is RadioButton Then
                Dim rdo As RadioButton = CType(c, RadioButton)
                If (rdo.Checked = True) Then
                    rdo.BackColor = TOKSEARCH_COL_ACT
                Else
                    rdo.BackColor = TOKSEARCH_COL_DEF
                End If
            End If
        Next

        ' データをセットする
        SetData()

        ' Clears the selection so that Select needs an explicit row click after each refilter.
        Me.grdList.CurrentCell = Nothing

    End Sub


    Private Sub Initialize()
    End Sub

    ''' <summary>
    ''' データをセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()

        ' When only All is checked, no branch matches and this keeps the enum's default zero
        ' value.
        Dim kanaSearchType As KantanSeikyusho.Common.Tool.Character.KanaSearchType

        ' カナを絞り込む
        If Me.rdoTokKana_A.Checked Then
            kanaSearchType = Character.KanaSearchType.A
        ElseIf Me.rdoTokKana_Ka.Checked Then
            kanaSearchType = Character.KanaSearchType.Ka
        ElseIf Me.rdoTokKana_Sa.Checked Then
            kanaSearchType = Character.KanaSearchType.Sa
        ElseIf Me.rdoTokKana_Ta.Checked Then
            kanaSearchType = Character.KanaSearchType.Ta
        ElseIf Me.rdoTokKana_Na.Checked Then
            kanaSearchType = Character.KanaSearchType.Na
        ElseIf Me.rdoTokKana_Ha.Checked Then
            kanaSearchType = Character.KanaSearchType.Ha
        ElseIf Me.rdoTokKana_Ma.Checked Then
            kanaSearchType = Character.KanaSearchType.Ma
        ElseIf Me.rdoTokKana_Ya.Checked Then
            kanaSearchType = Character.KanaSearchType.Ya
        ElseIf Me.rdoTokKana_Ra.Checked Then
            kanaSearchType = Character.KanaSearchType.Ra
        ElseIf Me.rdoTokKana_Wa.Checked Then
            kanaSearchType = Character.KanaSearchType.Wa
        ElseIf Me.rdoTokKana_Other.Checked Then
            kanaSearchType = Character.KanaSearchType.Other
        End If

        Dim arrTokRow() As TokRow

        Dim searchFilter As String = String.Empty

        ' The helper builds a filter on the TokKana column in the syntax used by DataTable.Select.
        searchFilter = Character.KanaSearchFilterString("TokKana", kanaSearchType, Character.KanaSearchDataType.DataTable)


        ' Rows are sorted by kana, then by both name columns. The cast gives the typed TokRow
        ' array.
        arrTokRow = CType(Me._mainForm.Data.Tok.Select(searchFilter, "TokKana ASC,TokNm1 ASC, TokNm2 ASC"), TokRow())

        With Me.grdList
            .SuspendLayout()
            Try
                .Rows.Clear()

                Dim i As Integer

                ' Rows are created up front and then filled by index. An empty match leaves zero
                ' rows.
                .RowCount = arrTokRow.Length
                For i = 0 To arrTokRow.Length - 1
                    ' タグでデータを引き継ぐ
                    .Rows(i).Tag = arrTokRow(i).TokCd
                    .Item(Me.colName1.Index, i).Value = arrTokRow(i).TokNm1
                    .Item(Me.colName2.Index, i).Value = arrTokRow(i).TokNm2
                Next

            Finally
                ' Runs even if filling throws, so the grid's layout is never left suspended.
                .ResumeLayout()
            End Try

        End With

    End Sub

    ''' <summary>
    ''' Returns the name-1 cell of the first row whose Tag equals iTokCd. It returns Nothing for a
    ''' negative code or when no row matches.
    ''' </summary>
    Private Function FindCell(ByVal iTokCd As Integer) As DataGridViewCell
        Dim fCell As DataGridViewCell = Nothing
        If iTokCd > -1 Then

            For i As Integer = 0 To Me.grdList.Rows.Count - 1
                If CInt(Me.grdList.Rows(i).Tag) = iTokCd Then
                    fCell = Me.grdList(Me.colName1.Index, i)
                    Exit For
                End If
            Next
        End If

        Return fCell
    End Function


End Class
