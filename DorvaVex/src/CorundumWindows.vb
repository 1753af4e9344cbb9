' Resets and enables Windows Forms controls and fills a printer list. ClearControls walks a
' control collection and hands each top-level TextBox, ComboBox, DataGridView, DateTimePicker,
' CheckBox or ListBox to its Clear helper. It then passes every control that has children to
' InitControl, which recurses through all descendants with its own set of rules. The two levels
' differ: nested DataGridView and DateTimePicker controls are left as they are, while RichTextBox
' and RadioButton are reset only when nested.
Imports System.Drawing.Printing
Public Class CorundumWindows

    '***********************************************************************
    '引数の指定されたコントロールコレクション内の全てのコントロール値をclearする
    ' 型：
    ' 値：
    '引数：Ctrl コントロールコレクション
    '***********************************************************************
    Public Shared Sub ClearControls(ByRef Ctrls As System.Windows.Forms.Control.ControlCollection)
        Dim I As Integer = 0
        ' The last index is read once before the loop. This holds because the loop only changes
        ' values, never the collection.
        Dim lastIndex As Integer = Ctrls.Count - 1
        For I = 0 To lastIndex
            ' Each test uses TypeOf, so derived controls match as well, and the first matching
            ' branch wins. A top-level RichTextBox matches none of them, because it is not a
            ' TextBox.
            If TypeOf (Ctrls.Item(I)) Is TextBox Then
                ClearTextBox(Ctrls.Item(I))

            ElseIf TypeOf (Ctrls.Item(I)) Is ComboBox Then
                ClearComboBox(Ctrls.Item(I))

            ElseIf TypeOf (Ctrls.Item(I)) Is DataGridView Then
                ClearDataGrid(Ctrls.Item(I))

            ElseIf TypeOf (Ctrls.Item(I)) Is DateTimePicker Then
                ClearDateTimePicker(Ctrls.Item(I))

                'チェックボックス コントロールの値をクリアする
            ElseIf TypeOf (Ctrls.Item(I)) Is CheckBox Then
                ClearCheckBox(Ctrls.Item(I))

                'リストボックス コントロールの値をクリアする
            ElseIf TypeOf (Ctrls.Item(I)) Is ListBox Then
                ClearListBox(Ctrls.Item(I))

            End If

            ' Any control with children, including one already matched above, is passed on.
            ' InitControl resets only that control's children, never the control itself.
            If Ctrls(I).Controls.Count > 0 Then

                '子コントロールあり

                '子コントロールのイニシャル化
                InitControl(Ctrls(I))

            End If
        Next

    End Sub

    '***********************************************************************
    '引数の指定されたコントロールコレクション内の全てのコントロールをイニシャル化する
    ' 型：
    ' 値：
    '引数：Ctrl コントロールコレクション
    '***********************************************************************
    Private Shared Sub InitControl(ByVal Ctrl As Control)

        For Each C As Control In Ctrl.Controls

            If TypeOf (C) Is TextBox Then

                'テキストボックスイニシャル
                C.Text = ""

            ElseIf TypeOf (C) Is RichTextBox Then

                'リッチテキストボックスイニシャル
                Call CType(C, RichTextBox).Clear()

            ElseIf TypeOf (C) Is ComboBox Then

                'コンボボックスイニシャル
                ' The text is emptied too, because Mono keeps a typed text that matches no item.
                C.Text = ""
                CType(C, ComboBox).SelectedIndex = -1

            ElseIf TypeOf (C) Is CheckBox Then

                'チェックボックスイニシャル
                CType(C, CheckBox).Checked = False

            ElseIf TypeOf (C) Is RadioButton Then

                'ラジオボタン
                CType(C, RadioButton).Checked = False
            ElseIf TypeOf (C) Is ListBox Then
                'リストボックス
                CType(C, ListBox).Items.Clear()
            End If

            ' Recursion reaches every level of nesting, so a control inside a panel inside a group
            ' box is reset too.
            If C.Controls.Count > 0 Then
                '子コントロールあり

                '再帰呼び出し
                InitControl(C)

            End If

        Next

    End Sub

    '***********************************************************************
    '引数の指定されたTextBoxコントロール値をclearする
    ' 型：
    ' 値：
    '引数：Textboxコントロール
    '***********************************************************************
    Public Shared Function ClearTextBox(ByVal Ctrl As System.Windows.Forms.TextBox)
        Ctrl.Text = ""
    End Function

    '***********************************************************************
    '引数の指定されたDataGridコントロール値をclearする
    ' 型：
    ' 値：
    '引数：DataGridコントロール
    '***********************************************************************
    Public Shared Function ClearDataGrid(ByVal Ctrl As System.Windows.Forms.DataGridView)

        ' DataSource is dropped first because Rows.Clear throws on a data-bound DataGridView.
        Ctrl.DataSource = Nothing
        Ctrl.Rows.Clear()

    End Function

    '***********************************************************************
    '引数の指定されたComboboxコントロール値をclearする
    ' 型：
    ' 値：
    '引数：Comboboxコントロール
    '***********************************************************************
    Public Shared Function ClearComboBox(ByVal Ctrl As ComboBox)
        ' Deselects without removing items. The text is emptied first, because Mono keeps a typed
        ' text that matches no item.
        Ctrl.Text = ""
        Ctrl.SelectedIndex = -1
    End Function

    Public Shared Function ClearDateTimePicker(ByVal Ctrl As DateTimePicker)
        ' A DateTimePicker always holds a date, so clearing it means setting the current date and
        ' time.
        Ctrl.Value = Now()
    End Function

    Public Shared Function ClearCheckBox(ByVal Ctrl As CheckBox) As HashTable
        ' The declared HashTable result is never assigned, so callers get Nothing.
        Ctrl.Checked = False

    End Function

    '***********************************************************************
    '引数の指定されたコントロールコレクションのリストボックスコントロール値をclearする
    ' 型：
    ' 値：
    '引数：Listboxコントロール
    '***********************************************************************
    Public Shared Function ClearListBox(ByVal Ctrl As ListBox) As HashTable
        ' Unlike ClearComboBox, this removes every item rather than only the selection.
        Ctrl.Items.Clear()

    End Function


    Public Shared Function CreateControlCollection(ByVal Container As Control) As HashTable
        CreateControlCollection = Nothing

    End Function

    '******************************************************************************************
    '引数の指定されたコントロールコレクション内の全てのコントロールをEnabledにセットする
    ' 型：
    ' DATE: 2006/03/09 
    ' 値：
    '引数：Enabled True,False
    '******************************************************************************************
    Public Shared Sub EnabledControls(ByVal Enabled As Boolean, ByRef Ctrls As System.Windows.Forms.Control.ControlCollection)
        Dim I As Integer = 0
        Dim lastIndex As Integer = Ctrls.Count - 1
        ' Only the direct members of Ctrls are set. Their children follow the Windows Forms rule
        ' that a control inside a disabled container is disabled too, while the children's own
        ' Enabled values stay unchanged.
        For i = 0 To lastIndex
            Ctrls(I).Enabled = Enabled
        Next
    End Sub

    '******************************************************************************************
    '引数：Enabled
    '引数：Ctrls コントロールコレクション
    '引数：ReadOnlyTextEnabled　テキストボックスの読み取り専用フラグ
    '******************************************************************************************
    Public Shared Sub EnabledControls(ByVal Enabled As Boolean, ByRef Ctrls As System.Windows.Forms.Control.ControlCollection, ByVal ReadOnlyTextEnabled As Boolean)
    End Sub

#Region " プリンタコンボボックスの設定 "
    ''***************************************************************************
    ''　プリンタコンボボックスの設定
    ''　date    :2008/04/08 デフォルト引数を設定
    ''***************************************************************************
    Public Shared Sub PrinterComboBox(ByVal Combo As ComboBox, Optional ByVal Hissu As Boolean = True)

        ' Names are appended to any existing items, so a second call lists each printer twice.
        For Each str As String In PrinterSettings.InstalledPrinters
            Combo.Items.Add(str)
        Next
    End Sub
#End Region
End Class
