Namespace TClass

    ''' <summary>
    ''' TextBox of the forms. P_ValueType "" takes any text, "I" digits only, "N" digits with one
    ''' point and at most p_decimal places. On leaving, an "I"/"N" box is tidied: "" if not a number,
    ''' else rounded to p_decimal places (p_RemoveZeros drops trailing zeros). p_AutoTab: Enter moves
    ''' to the next control. p_oldtext holds the text the box had when it got the focus.
    ''' </summary>
    Public Class text
        Inherits TextBox
        Public Property P_ValueType As String = ""
        Public Property p_decimal As Short = 2
        Public Property p_RemoveZeros As Boolean
        Public Property p_AutoTab As Boolean = True
        Public Property p_oldtext As String = ""
        Private _DisabledForeColor As Color = Color.Gray

        Public Property DisabledForeColor As Color
            Get
                Return _DisabledForeColor
            End Get
            Set(value As Color)
                _DisabledForeColor = value
                cover.Invalidate()
            End Set
        End Property

        Private Function IsValidValue(ByVal s As String) As Boolean
            Select Case UCase(P_ValueType)
                Case "I"
                    Return System.Text.RegularExpressions.Regex.IsMatch(s, "^\d*$")
                Case "N"
                    Return System.Text.RegularExpressions.Regex.IsMatch(s, "^\d*" & IIf(p_decimal > 0, "(\.\d{0," & p_decimal & "})?", "") & "$")
            End Select
            Return True
        End Function

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If Not Char.IsControl(e.KeyChar) AndAlso Not IsValidValue(Text.Remove(SelectionStart, SelectionLength).Insert(SelectionStart, e.KeyChar)) Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If p_AutoTab AndAlso Not e.Handled AndAlso e.KeyData = Keys.Enter AndAlso Focused AndAlso FindForm() IsNot Nothing Then
                FindForm.SelectNextControl(Me, True, True, True, True)
                e.Handled = True
                e.SuppressKeyPress = True
            End If
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            p_oldtext = Text
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            Dim t As String = UCase(P_ValueType)
            If (t = "I" Or t = "N") AndAlso Text <> "" Then
                If Not IsNumeric(Text) Then
                    Text = ""
                ElseIf t = "I" Then
                    Text = CLng(Text).ToString
                Else
                    Dim s As String = Math.Round(CDec(Text), p_decimal).ToString("F" & p_decimal)
                    If p_RemoveZeros AndAlso s.Contains(".") Then s = s.TrimEnd("0"c).TrimEnd("."c)
                    Text = s
                End If
            End If
            MyBase.OnLeave(e)
        End Sub

        ' While disabled, a cover over the box shows the text in DisabledForeColor (Mono and Windows
        ' both paint a disabled TextBox's text in their own grey).
        Private ReadOnly cover As New DisabledCover With {.Dock = DockStyle.Fill, .Visible = False}

        Public Sub New()
            Controls.Add(cover)
            AddHandler DataBindings.CollectionChanged, Sub(s, e) If e.Action = ComponentModel.CollectionChangeAction.Add Then AddHandler CType(e.Element, Binding).Parse, AddressOf EmptyIsNull
        End Sub

        ' Mono's binding cannot turn an empty box into a number or a date, and then keeps the focus
        ' in the box, even one never typed in (.NET takes only typed text): empty is stored as null.
        Private Sub EmptyIsNull(sender As Object, e As ConvertEventArgs)
            If e.DesiredType IsNot GetType(String) AndAlso TypeOf e.Value Is String AndAlso e.Value = "" Then e.Value = DBNull.Value
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            cover.Visible = Not Enabled
            cover.Invalidate()
            MyBase.OnEnabledChanged(e)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            cover.Invalidate()
            MyBase.OnTextChanged(e)
        End Sub

        Private Class DisabledCover
            Inherits Control
            Protected Overrides Sub OnPaint(e As PaintEventArgs)
                Dim t As text = Parent
                Dim bc As Color = IIf(t.BackColor = SystemColors.Window, SystemColors.Control, t.BackColor)
                Dim f As TextFormatFlags = TextFormatFlags.TextBoxControl
                If t.TextAlign = HorizontalAlignment.Right Then f = f Or TextFormatFlags.Right
                If t.TextAlign = HorizontalAlignment.Center Then f = f Or TextFormatFlags.HorizontalCenter
                e.Graphics.Clear(bc)
                TextRenderer.DrawText(e.Graphics, t.Text, t.Font, ClientRectangle, t.DisabledForeColor, bc, f)
            End Sub
        End Class
    End Class

    ''' <summary>
    ''' DataGridView of the forms. p_displayrownum draws 1, 2, 3... in the row headers; p_RemoveZeros
    ''' shows numbers without trailing zeros; p_NotSortable makes the columns it finds unsortable.
    ''' PassEnterToNextCol: Enter moves to the next visible column (after the last, to the first of the
    ''' next row); with NextColNotReadonly read-only cells are passed over (not in a read-only grid).
    ''' p_rowcount and P_columncount only keep what the designer set.
    ''' </summary>
    Public Class grid
        Inherits DataGridView
        Public Property p_displayrownum As Boolean
        Public Property p_RemoveZeros As Boolean
        Public Property PassEnterToNextCol As Boolean = True
        Public Property NextColNotReadonly As Boolean = True
        Public Property p_rowcount As Integer
        Public Property P_columncount As Integer
        Private _NotSortable As Boolean

        Public Property p_NotSortable As Boolean
            Get
                Return _NotSortable
            End Get
            Set(value As Boolean)
                _NotSortable = value
                If value Then
                    For Each c As DataGridViewColumn In Columns
                        c.SortMode = DataGridViewColumnSortMode.NotSortable
                    Next
                End If
            End Set
        End Property

        ' Before a scroll bar of the grid moves, a wait window that is up stops taking events (waitfrm.Quiet).
        Public Sub New()
            AddHandler HorizontalScrollBar.ValueChanged, AddressOf waitfrm.Quiet
            AddHandler VerticalScrollBar.ValueChanged, AddressOf waitfrm.Quiet
        End Sub

        ' A row colour set by a RowPostPaint handler is drawn again, as .NET does on a style change.
        Protected Overrides Sub OnRowPostPaint(e As DataGridViewRowPostPaintEventArgs)
            Dim fc = If(e.RowIndex >= 0, Rows(e.RowIndex).DefaultCellStyle.ForeColor, Nothing)
            MyBase.OnRowPostPaint(e)
            If e.RowIndex >= 0 AndAlso e.RowIndex < MyBase.RowCount AndAlso Rows(e.RowIndex).DefaultCellStyle.ForeColor <> fc Then InvalidateRow(e.RowIndex)
            If p_displayrownum AndAlso RowHeadersVisible AndAlso e.RowIndex >= 0 Then
                TextRenderer.DrawText(e.Graphics, (e.RowIndex + 1).ToString, RowHeadersDefaultCellStyle.Font,
                                      New Rectangle(e.RowBounds.Left, e.RowBounds.Top, RowHeadersWidth - 4, e.RowBounds.Height),
                                      RowHeadersDefaultCellStyle.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Right)
            End If
        End Sub

        Protected Overrides Sub OnCellFormatting(e As DataGridViewCellFormattingEventArgs)
            MyBase.OnCellFormatting(e)
            If p_RemoveZeros AndAlso Not e.FormattingApplied AndAlso (TypeOf e.Value Is Decimal OrElse TypeOf e.Value Is Double OrElse TypeOf e.Value Is Single) Then
                Dim s As String = CType(e.Value, IFormattable).ToString(e.CellStyle.Format, e.CellStyle.FormatProvider)
                If s.Contains(".") Then s = s.TrimEnd("0"c).TrimEnd("."c)
                e.Value = s
                e.FormattingApplied = True
            End If
        End Sub

        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            If PassEnterToNextCol AndAlso keyData = Keys.Enter AndAlso MoveToNextCol() Then Return True
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        ' Mono's OnKeyDown hands the key here after the KeyDown handlers even when one of them has set
        ' e.Handled (a picker's Enter then took the row below); as in .NET, a handled key is left alone.
        Protected Overrides Function ProcessDataGridViewKey(e As KeyEventArgs) As Boolean
            If e.Handled Then Return True
            If PassEnterToNextCol AndAlso e.KeyData = Keys.Enter AndAlso MoveToNextCol() Then Return True
            Return MyBase.ProcessDataGridViewKey(e)
        End Function

        ' Under Mono, Enter in the cell editor stays in the editor; it is handed to the grid here.
        Protected Overrides Sub OnEditingControlShowing(e As DataGridViewEditingControlShowingEventArgs)
            RemoveHandler e.Control.KeyDown, AddressOf Editor_KeyDown
            AddHandler e.Control.KeyDown, AddressOf Editor_KeyDown
            MyBase.OnEditingControlShowing(e)
        End Sub

        Private Sub Editor_KeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyData = Keys.Enter AndAlso ProcessDataGridViewKey(New KeyEventArgs(Keys.Enter)) Then
                e.Handled = True
                e.SuppressKeyPress = True
            End If
        End Sub

        ' Mono's bound grid adds two list rows when the new row is entered and yet another once a cell
        ' of it is committed. Here, as in .NET, entering the new row adds one list row (AddNew), which
        ' becomes the current row; left untouched (or AllowUserToAddRows switched off), it is deleted.
        Private adding As Boolean, added As DataRowView
        Private Const Hidden = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance

        ' The row count as .NET gives it: while the added row is still new, Mono's new row below it is
        ' not counted (in .NET the added row is the new row until it is edited).
        Public Shadows ReadOnly Property RowCount As Integer
            Get
                Return MyBase.RowCount - If(added IsNot Nothing AndAlso added.IsNew AndAlso NewRowIndex >= 0, 1, 0)
            End Get
        End Property

        Protected Overrides Function SetCurrentCellAddressCore(columnIndex As Integer, rowIndex As Integer, setAnchorCellAddress As Boolean, validateCurrentCell As Boolean, throughMouseClick As Boolean) As Boolean
            If adding Then Return False
            ' Mono's grid, as it takes away its current row (a deleted list row or a doubled one), moves to
            ' the row below, counted before the removal, and sets the list's position there: one row past
            ' the row that took the deleted one's place, or the new row. As in .NET, the list's current
            ' row is kept; the grid goes there once the row is gone.
            If removing AndAlso rowIndex >= 0 Then reselect = columnIndex : MyBase.SetCurrentCellAddressCore(-1, -1, setAnchorCellAddress, validateCurrentCell, False) : Return False
            Dim cm = If(DataSource Is Nothing OrElse BindingContext Is Nothing, Nothing, TryCast(BindingContext(DataSource, DataMember), CurrencyManager))
            If cm IsNot Nothing AndAlso added IsNot Nothing AndAlso rowIndex >= 0 AndAlso rowIndex <> cm.Position Then
                If Not MyBase.SetCurrentCellAddressCore(-1, -1, setAnchorCellAddress, validateCurrentCell, False) Then Return False
                If DropAdded() AndAlso rowIndex > cm.Count Then rowIndex -= 1
            End If
            If cm Is Nothing OrElse rowIndex < 0 OrElse rowIndex <> NewRowIndex Then
                Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
            End If
            ' A move that comes before the grid has caught up with a refilled list is left out.
            If rowIndex <> cm.Count OrElse Not MyBase.SetCurrentCellAddressCore(-1, -1, setAnchorCellAddress, validateCurrentCell, False) Then Return False
            adding = True
            Try
                cm.AddNew()
            Finally
                adding = False
            End Try
            added = TryCast(cm.Current, DataRowView)
            Return MyBase.SetCurrentCellAddressCore(columnIndex, cm.Position, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
        End Function

        Private reselect As Integer = -1, removing As Boolean

        Protected Overrides Sub OnRowsRemoved(e As DataGridViewRowsRemovedEventArgs)
            MyBase.OnRowsRemoved(e)
            If reselect < 0 Then Return
            Dim c = reselect, p = BindingContext(DataSource, DataMember).Position
            reselect = -1 : removing = False
            If p >= 0 Then CurrentCell = Rows(p).Cells(c)
        End Sub

        Protected Overrides Sub OnUserAddedRow(e As DataGridViewRowEventArgs)
            If DataSource Is Nothing Then MyBase.OnUserAddedRow(e)
        End Sub

        Protected Overrides Sub OnAllowUserToAddRowsChanged(e As EventArgs)
            MyBase.OnAllowUserToAddRowsChanged(e)
            If AllowUserToAddRows OrElse DataSource Is Nothing OrElse Not EndEdit() Then Return
            If added IsNot Nothing AndAlso MyBase.SetCurrentCellAddressCore(-1, -1, True, False, False) AndAlso DropAdded() Then Return
            ' A typed line still pending is put into the table, as .NET has done when the focus left the grid.
            BindingContext(DataSource, DataMember).EndCurrentEdit()
            DropExtraRows()
        End Sub

        ' Deletes the added row if it is still untouched.
        Private Function DropAdded() As Boolean
            Dim r = added
            added = Nothing
            If r Is Nothing OrElse Not Untouched(r) Then Return False
            r.Delete()
            Return True
        End Function

        ' Only defaults, or "" where an edit was opened and closed without typing.
        Private Shared Function Untouched(r As DataRowView) As Boolean
            Return r.Row.Table.Columns.Cast(Of DataColumn).All(Function(c) c.AutoIncrement OrElse Equals(r.Row(c), c.DefaultValue) OrElse Equals(r.Row(c), ""))
        End Function

        ' Mono's DataView reports an added row again when the row is saved, and the grid then shows
        ' it twice; once the current event is over, rows beyond the list are taken away.
        ' Mono's CurrencyManager, when the list is reset (a new filter), fills the bound boxes from
        ' its old position before it brings that position into the shorter list; this fails, the
        ' DataView drops the failure, and the position and the grid keep the old list. As in .NET,
        ' the position is brought into the list here first, then the manager hears of the reset.
        ' When a sort key moves a row (the up and down buttons), Mono's manager keeps the position and
        ' its grid refills in the first column; as in .NET, the current row follows, in its column.
        Protected Overrides Sub OnDataSourceChanged(e As EventArgs)
            MyBase.OnDataSourceChanged(e)
            Dim bs = TryCast(DataSource, BindingSource)
            If bs Is Nothing Then Return
            Dim cm = bs.CurrencyManager, heard = CType([Delegate].CreateDelegate(GetType(ComponentModel.ListChangedEventHandler), cm, "ListChangedHandler"), ComponentModel.ListChangedEventHandler)
            RemoveHandler bs.ListChanged, heard
            AddHandler bs.ListChanged, Sub(s, a)
                                           Dim p = cm.Position, t = a.ListChangedType, c = CurrentCellAddress.X
                                           If t = ComponentModel.ListChangedType.Reset AndAlso p >= cm.Count Then GetType(CurrencyManager).GetField("listposition", Hidden).SetValue(cm, cm.Count - 1)
                                           If t = ComponentModel.ListChangedType.ItemDeleted Then removing = True
                                           heard(s, a)
                                           If t = ComponentModel.ListChangedType.ItemDeleted Then removing = False
                                           If t = ComponentModel.ListChangedType.ItemMoved AndAlso (p = a.OldIndex OrElse p = a.NewIndex) Then cm.Position = a.OldIndex + a.NewIndex - p
                                           If t = ComponentModel.ListChangedType.ItemMoved AndAlso c > 0 AndAlso CurrentCell IsNot Nothing Then CurrentCell = Rows(CurrentCell.RowIndex).Cells(c)
                                           If t = ComponentModel.ListChangedType.ItemAdded AndAlso IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf DropExtraRows))
                                       End Sub
        End Sub

        Private Sub DropExtraRows()
            Dim cm = TryCast(BindingContext(DataSource, DataMember), CurrencyManager), shown = If(NewRowIndex >= 0, 1, 0)
            Do While cm IsNot Nothing AndAlso MyBase.RowCount - shown > cm.Count
                removing = True
                GetType(DataGridViewRowCollection).GetMethod("RemoveAtInternal", Hidden).Invoke(Rows, {MyBase.RowCount - shown - 1})
            Loop
            removing = False
        End Sub

        ' Mono raises CellValidated before it stores the edited value, and stores it afterwards even
        ' when a CellValidated handler has changed the cell. As in .NET, the value is stored first
        ' here, and what the handlers leave in the cell is kept.
        Private inCheck, checkedCell As DataGridViewCell, kept As Object

        Protected Overrides Sub OnCellValidating(e As DataGridViewCellValidatingEventArgs)
            MyBase.OnCellValidating(e)
            If Not e.Cancel AndAlso IsCurrentCellInEditMode Then CurrentCell.Value = e.FormattedValue : inCheck = CurrentCell
        End Sub

        Protected Overrides Sub OnCellValidated(e As DataGridViewCellEventArgs)
            MyBase.OnCellValidated(e)
            If inCheck IsNot Nothing AndAlso inCheck.RowIndex >= 0 Then checkedCell = inCheck : kept = inCheck.Value
            inCheck = Nothing
        End Sub

        Protected Overrides Sub OnCellValueChanged(e As DataGridViewCellEventArgs)
            Dim c = checkedCell
            If c IsNot Nothing AndAlso c.RowIndex = e.RowIndex AndAlso c.ColumnIndex = e.ColumnIndex Then
                checkedCell = Nothing
                If Not Equals(c.Value, kept) Then c.Value = kept : Return
            End If
            MyBase.OnCellValueChanged(e)
        End Sub

        Protected Overrides Sub OnCellEndEdit(e As DataGridViewCellEventArgs)
            checkedCell = Nothing
            If added IsNot Nothing AndAlso Rows(e.RowIndex).DataBoundItem Is added AndAlso Not Untouched(added) Then added = Nothing
            MyBase.OnCellEndEdit(e)
        End Sub

        ' Steps cell by cell, so CellEnter handlers that change ReadOnly are seen before a cell is passed over.
        Private Function MoveToNextCol() As Boolean
            If CurrentCell Is Nothing Then Return False
            If IsCurrentCellInEditMode AndAlso Not EndEdit() Then Return True
            Dim cols = Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList
            Do
                Dim old As DataGridViewCell = CurrentCell
                Dim i As Integer = cols.IndexOf(old.OwningColumn) + 1, r As Integer = old.RowIndex
                If i >= cols.Count Then
                    i = 0
                    Do : r += 1 : Loop While r < RowCount AndAlso Not Rows(r).Visible
                    If r >= RowCount Then Return True
                End If
                CurrentCell = Rows(r).Cells(cols(i).Index)
                If CurrentCell Is old OrElse CurrentCell Is Nothing Then Return True
            Loop While NextColNotReadonly AndAlso Not [ReadOnly] AndAlso CurrentCell.ReadOnly
            Return True
        End Function
    End Class

    ''' <summary>A horizontal etched line across the control.</summary>
    Public Class lineX
        Inherits Control
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim y As Integer = (Height - 2) \ 2
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, y, Width, y)
            e.Graphics.DrawLine(SystemPens.ControlLightLight, 0, y + 1, Width, y + 1)
        End Sub
    End Class

    ''' <summary>A vertical etched line down the middle of the control.</summary>
    Public Class lineY
        Inherits Control
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim x As Integer = (Width - 2) \ 2
            e.Graphics.DrawLine(SystemPens.ControlDark, x, 0, x, Height)
            e.Graphics.DrawLine(SystemPens.ControlLightLight, x + 1, 0, x + 1, Height)
        End Sub
    End Class

End Namespace
