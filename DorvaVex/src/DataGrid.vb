''' <summary>
''' Raises function keys to the owning form through the Inner events.
''' </summary>
Public Class DataGrid
    Inherits System.Windows.Forms.DataGrid
    Public Event InnerKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
    Public Event InnerKeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
    Public Event InnerKeyUp(ByVal sender As Object, ByVal e As KeyEventArgs)

    Public Sub New()
        MyBase.New()

    End Sub


    Public Overridable ReadOnly Property CurrentRow() As DataRow
        Get

        End Get
    End Property


    Public Sub DebugDebug()
    End Sub

    Public Sub F10Down(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub


    Public Overridable ReadOnly Property RowCount() As Integer
        Get
            ' Counts rows through the binding manager for DataSource and DataMember, so a data
            ' source must be bound.
            Return BindingContext(Me.DataSource, Me.DataMember).Count
        End Get
    End Property


    Public Property RowSelectMode() As Boolean

        '行選択機能
        Get
        End Get
        Set(ByVal Value As Boolean)

        End Set
    End Property

    Private Sub DataGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F5, F11 and F12 all raise InnerKeyUp, even on key down. Handlers must listen to
        ' InnerKeyUp.
        If e.KeyCode = Keys.F5 Then
            RaiseEvent InnerKeyUp(Me, e)
        ElseIf e.KeyCode = Keys.F11 Then
            RaiseEvent InnerKeyUp(Me, e)
        ElseIf e.KeyCode = Keys.F12 Then
            RaiseEvent InnerKeyUp(Me, e)
        End If
    End Sub


    ''' <summary>
    ''' Under Mono, entering a grid starts editing its current cell, which fails on a grid with no
    ''' row: such a grid is entered without editing.
    ''' </summary>
    Protected Overrides Sub OnEnter(ByVal e As System.EventArgs)
        If Me.DataSource Is Nothing OrElse Me.RowCount = 0 Then Exit Sub
        MyBase.OnEnter(e)
    End Sub

    ''' <summary>
    ''' Under Mono the second click of a double-click on a cell lands in the cell's edit box, and
    ''' the grid raises no DoubleClick: a click in the edit box right after one on the grid raises it.
    ''' </summary>
    Private LastMouseDown As Date

    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseDown(e)
        LastMouseDown = Now
    End Sub

    Protected Overrides Sub OnControlAdded(ByVal e As System.Windows.Forms.ControlEventArgs)
        MyBase.OnControlAdded(e)
        If TypeOf e.Control Is TextBoxBase Then AddHandler e.Control.MouseDown, AddressOf EditBox_MouseDown
    End Sub

    Private Sub EditBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If (Now - LastMouseDown).TotalMilliseconds <= SystemInformation.DoubleClickTime Then OnDoubleClick(System.EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Under Mono the cell's edit box takes Enter, and the grid raises no KeyPress for it: Enter
    ''' raises the grid's KeyPress of a carriage return here. A grid that its handler disposed (a
    ''' dialog that closed on the pick) takes the key no further.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As Keys) As Boolean
        If keyData = Keys.Enter Then OnKeyPress(New KeyPressEventArgs(ControlChars.Cr))
        Return IsDisposed OrElse MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Private Sub DataGrid_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Reselects the current row on every repaint so it stays highlighted. -1 means no current
        ' row.
        If CurrentRowIndex >= 0 Then
            Me.Select(CurrentRowIndex)
        End If
    End Sub
End Class
