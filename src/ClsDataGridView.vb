Imports System.ComponentModel
Imports System.Reflection

''' <summary>
''' データバインド時の新規行の動作をMonoで.NETと同じにするDataGridView
''' </summary>
''' <remarks>
''' Mono の DataGridView は、バインドした表に新規行を表示すると、表の読込み中や新規行に入っただけで
''' 行を追加し、セルを確定するたびに行を確定して次の新規行を追加する。また、バインドした行では
''' RowsAdded を発生させない。Mono で動くときだけ、新規行を.NETと同じ流れ（新規行に入ると AddNew、
''' 編集を始めると行が実在の行になり次の新規行と RowsAdded、何も入力せずに出ると取消し）で扱う。
''' また Mono はセルの編集を確定するとき CellValidated の後で値を書くので、.NETと同じく CellValidating
''' の後で値を書き（CellValueChanged）、CellValidated で直した値（取り消したチェックなど）を残す。
''' .NET では DataGridView そのままに動く。
''' </remarks>
Public Class ClsDataGridView
    Inherits DataGridView

    ''' <summary>
    ''' Mono is detected once by looking for the Mono.Runtime type; each override below checks this
    ''' flag and otherwise keeps the stock DataGridView behavior.
    ''' </summary>
    Private Shared ReadOnly bMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing
    Private Const FLAGS As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
    ''' <summary>
    ''' Private fields and methods of Mono's DataGridView and row collection, looked up once by name
    ''' with reflection; they are touched only on the Mono paths of this class.
    ''' </summary>
    Private Shared ReadOnly fldNewRowEditing As FieldInfo = GetType(DataGridView).GetField("new_row_editing", FLAGS)
    Private Shared ReadOnly fldEditingRow As FieldInfo = GetType(DataGridView).GetField("editing_row", FLAGS)
    Private Shared ReadOnly fldCurrentCell As FieldInfo = GetType(DataGridView).GetField("currentCell", FLAGS)
    Private Shared ReadOnly fldCurrentCellAddress As FieldInfo = GetType(DataGridView).GetField("currentCellAddress", FLAGS)
    Private Shared ReadOnly mtdPrepareEditingRow As MethodInfo = GetType(DataGridView).GetMethod("PrepareEditingRow", FLAGS)
    Private Shared ReadOnly mtdRemoveEditingRow As MethodInfo = GetType(DataGridView).GetMethod("RemoveEditingRow", FLAGS)
    Private Shared ReadOnly mtdRemoveAtInternal As MethodInfo = GetType(DataGridViewRowCollection).GetMethod("RemoveAtInternal", FLAGS)

    ''' <summary>グリッド自身の行の移動を止めている深さ</summary>
    Private intQuiet As Integer
    ''' <summary>AddNew で行を作っている間</summary>
    Private bAddingNew As Boolean
    ''' <summary>表示前の行へ位置が移ったので、行の追加後に現在のセルを合わせる</summary>
    Private bSyncPosition As Boolean
    Private objManager As CurrencyManager
    ''' <summary>セルの確定：0 なし、1 CellValidating の後で値を書いた、2 CellValidated の後、3 値を戻している</summary>
    Private intCommitState As Integer
    ''' <summary>CellValidated を終えたときのセルの値</summary>
    Private objValidatedValue As Object
    ''' <summary>セルの確定に失敗した（Mono の EndEdit が続けて行を確定しないよう、次の一度は表を渡さない）</summary>
    Private bCommitFailed As Boolean

    ''' <summary>
    ''' Reads and writes Mono's private new_row_editing flag; in this class True marks the row at
    ''' NewRowIndex as an AddNew item that the user has not yet started to edit.
    ''' </summary>
    Private Property NewRowEditing() As Boolean
        Get
            Return CBool(fldNewRowEditing.GetValue(Me))
        End Get
        Set(ByVal value As Boolean)
            fldNewRowEditing.SetValue(Me, value)
        End Set
    End Property

    ''' <summary>
    ''' True while Mono's editing_row field holds a row, i.e. the grid's own new-row placeholder
    ''' exists; it is left out of the row count in Manager_ListChanged and not prepared twice after
    ''' a failed AddNew.
    ''' </summary>
    Private ReadOnly Property HasPlaceholder() As Boolean
        Get
            Return fldEditingRow.GetValue(Me) IsNot Nothing
        End Get
    End Property

    ''' <summary>
    ''' The failure flag is cleared by whichever read comes first, so any read of BindingContext
    ''' after a failed commit, including one through Manager, gets Nothing once.
    ''' </summary>
    Public Overrides Property BindingContext() As BindingContext
        Get
            If bCommitFailed Then
                ' Mono の EndEdit は確定に失敗すると行を確定（EndCurrentEdit）するが、.NETと同じく行は編集中のままにする
                bCommitFailed = False
                Return Nothing
            End If
            Return MyBase.BindingContext
        End Get
        Set(ByVal value As BindingContext)
            MyBase.BindingContext = value
        End Set
    End Property

    Private ReadOnly Property Manager() As CurrencyManager
        Get
            If DataSource Is Nothing OrElse BindingContext Is Nothing Then Return Nothing
            Return TryCast(BindingContext(DataSource, DataMember), CurrencyManager)
        End Get
    End Property

    ''' <summary>イベントを起こさずに現在のセルを外す</summary>
    Private Sub DropCurrentCell()
        fldCurrentCell.SetValue(Me, Nothing)
        fldCurrentCellAddress.SetValue(Me, New Point(-1, -1))
    End Sub

    ''' <summary>未確定の新規行（AddNew した行）の上にいるか</summary>
    Private Function OnPendingRow() As Boolean
        ' For example, with NewRowIndex 5 this is True only while the flag is set and the current
        ' cell is in row 5; with no current cell Y is -1 and the result is False.
        Return NewRowEditing AndAlso CurrentCellAddress.Y >= 0 AndAlso CurrentCellAddress.Y = NewRowIndex
    End Function

    Private Function FirstVisibleColumn(ByVal columnIndex As Integer) As Integer
        ' Keeps the requested column when it exists and is visible, otherwise falls back to the
        ' first visible column, or -1 when no column is visible.
        If columnIndex >= 0 AndAlso columnIndex < Columns.Count AndAlso Columns(columnIndex).Visible Then Return columnIndex
        Dim col As DataGridViewColumn = Columns.GetFirstColumn(DataGridViewElementStates.Visible)
        Return If(col Is Nothing, -1, col.Index)
    End Function

    ''' <summary>
    ''' On Mono the new-row flow runs here: leaving a committed row commits it, entering the new row
    ''' adds an item through AddNew, leaving that pending row untouched cancels it, and moving
    ''' between its cells keeps it; returning False keeps the current cell.
    ''' </summary>
    Protected Overrides Function SetCurrentCellAddressCore(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal setAnchorCellAddress As Boolean, ByVal validateCurrentCell As Boolean, ByVal throughMouseClick As Boolean) As Boolean
        If Not bMono Then Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
        ' Internal row changes raise nested cell moves; while intQuiet is above zero they are
        ' refused so the grid does not jump during AddNew, CancelCurrentEdit or row trimming.
        If intQuiet > 0 Then Return False
        Dim cm As CurrencyManager = Manager
        If cm Is Nothing OrElse Not AllowUserToAddRows Then Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)

        If CurrentCellAddress.Y >= 0 AndAlso rowIndex <> CurrentCellAddress.Y AndAlso Not OnPendingRow() Then
            ' 行を出る前に行を確定する。確定できないときは.NETと同じく DataError を起こして行に留まる
            If IsCurrentCellInEditMode AndAlso Not EndEdit() Then Return False
            If Not EndRowEdit(cm) Then Return False
        End If

        If rowIndex >= 0 AndAlso rowIndex = NewRowIndex AndAlso Not NewRowEditing Then
            ' 表に行が増えて位置が先に移ったときは、グリッドが行を足した後で合わせる
            If cm.Position = rowIndex AndAlso cm.Count > rowIndex Then
                ' Manager_ListChanged clears this flag on a later ItemAdded, once the grid has
                ' added the row, and moves the current cell to the list position.
                bSyncPosition = True
                Return False
            End If
            ' 新規行に入る：.NETと同じく AddNew した行を新規行として置く
            If IsCurrentCellInEditMode AndAlso Not EndEdit() Then Return False
            Return EnterNewRow(columnIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
        End If

        If OnPendingRow() AndAlso rowIndex <> CurrentCellAddress.Y Then
            ' 何も入力せずに新規行を出る：AddNew を取り消す
            If IsCurrentCellInEditMode AndAlso Not EndEdit() Then Return False
            ' EndEdit can write a value and OnCellValueChanged then turns the pending row into a
            ' real row, so the pending state is checked again before cancelling.
            If OnPendingRow() Then
                intQuiet += 1
                Try
                    ' The current cell is dropped and the flag cleared before CancelCurrentEdit
                    ' removes the AddNew item, and PrepareEditingRow then restores the grid's own
                    ' placeholder row.
                    DropCurrentCell()
                    NewRowEditing = False
                    cm.CancelCurrentEdit()
                    mtdPrepareEditingRow.Invoke(Me, New Object() {False, False})
                Finally
                    intQuiet -= 1
                End Try
                ' The cancelled item shrinks the rows, so the target is clamped; with data rows
                ' 0-4 and the placeholder at 5, a target of 6 becomes 5, the new row, so no cell
                ' stays current.
                If rowIndex >= Rows.Count Then rowIndex = Rows.Count - 1
                If rowIndex = NewRowIndex Then rowIndex = -1
                If rowIndex < 0 Then columnIndex = -1
            End If
            Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
        End If

        If OnPendingRow() AndAlso columnIndex <> CurrentCellAddress.X Then
            ' 新規行の中のセル移動では行を取り消さない（同じセルのクリックは編集を始めて行を確定させる）
            NewRowEditing = False
            Try
                Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
            Finally
                NewRowEditing = True
            End Try
        End If

        Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
    End Function

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Mono は破棄するときに列と行を消して現在のセルを外し、行を確定する。.NETと同じく、破棄では行を確定しない
        If bMono AndAlso disposing Then DropCurrentCell()
        MyBase.Dispose(disposing)
    End Sub

    Private Function EndRowEdit(ByVal cm As CurrencyManager) As Boolean
        ' Commits the current row through the manager; a failure is raised as DataError, rethrown
        ' only if the handler sets ThrowException, otherwise reported as False so callers stay on
        ' the row.
        Try
            cm.EndCurrentEdit()
            Return True
        Catch ex As Exception
            ' Because this context combines two flags, the equality tests against Commit alone in
            ' OnDataError do not match, so this path never sets bCommitFailed.
            Dim e As New DataGridViewDataErrorEventArgs(ex, CurrentCellAddress.X, CurrentCellAddress.Y, DataGridViewDataErrorContexts.Commit Or DataGridViewDataErrorContexts.CurrentCellChange)
            OnDataError(True, e)
            If e.ThrowException Then Throw
            Return False
        End Try
    End Function

    ''' <summary>新規行の位置に AddNew した行を置き、そこへ現在のセルを移す</summary>
    Private Function EnterNewRow(ByVal columnIndex As Integer, ByVal setAnchorCellAddress As Boolean, ByVal validateCurrentCell As Boolean, ByVal throughMouseClick As Boolean) As Boolean
        Dim cm As CurrencyManager = Manager
        ' intQuiet blocks cell moves and bAddingNew makes Manager_ListChanged ignore the ItemAdded
        ' from AddNew; the placeholder is removed and the flag set before AddNew so the added item
        ' becomes the pending row.
        intQuiet += 1
        bAddingNew = True
        Try
            DropCurrentCell()
            mtdRemoveEditingRow.Invoke(Me, Nothing)
            NewRowEditing = True
            cm.AddNew()
        Catch
            ' On failure the flag is cleared and a placeholder is prepared again if it is gone,
            ' then the exception propagates to the caller of SetCurrentCellAddressCore.
            NewRowEditing = False
            If Not HasPlaceholder Then mtdPrepareEditingRow.Invoke(Me, New Object() {False, False})
            Throw
        Finally
            bAddingNew = False
            intQuiet -= 1
        End Try
        ' The move goes to the row now at NewRowIndex, with a hidden or out-of-range column
        ' replaced by the first visible column.
        Return MyBase.SetCurrentCellAddressCore(FirstVisibleColumn(columnIndex), NewRowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
    End Function

    ''' <summary>新規行の編集を始めたら実在の行にし、次の新規行を置いて RowsAdded を起こす</summary>
    Private Sub CommitPendingRow()
        ' Called when editing starts and when a value changes on the current row; off the pending
        ' row it does nothing, so repeated calls raise RowsAdded only once per new row.
        If Not OnPendingRow() Then Exit Sub
        NewRowEditing = False
        mtdPrepareEditingRow.Invoke(Me, New Object() {False, False})
        OnRowsAdded(New DataGridViewRowsAddedEventArgs(NewRowIndex, 1))
    End Sub

    Protected Overrides Function CreateRowsInstance() As DataGridViewRowCollection
        Return New ClsRowCollection(Me)
    End Function

    ''' <summary>
    ''' Mono はバインドした行をグリッドから除いても表の行を消さないので、.NETと同じく表から消す
    ''' </summary>
    Private Class ClsRowCollection
        Inherits DataGridViewRowCollection

        Private ReadOnly grid As ClsDataGridView

        Public Sub New(ByVal grid As ClsDataGridView)
            MyBase.New(grid)
            Me.grid = grid
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            Dim cm As CurrencyManager = If(bMono, grid.Manager, Nothing)
            ' On Mono, rows backed by a list item (index below the manager's Count) are removed
            ' from the list; the placeholder and the pending AddNew row go to the base, e.g. with
            ' 5 items index 5 is the placeholder.
            If cm IsNot Nothing AndAlso index < cm.Count AndAlso Not (grid.OnPendingRow() AndAlso index = grid.NewRowIndex) Then
                cm.RemoveAt(index)
            Else
                MyBase.RemoveAt(index)
            End If
        End Sub
    End Class

    Protected Overrides Sub OnColumnAdded(ByVal e As DataGridViewColumnEventArgs)
        ' Mono ではコンボボックスの列のセルを、値と名前を対応付けるセルにする
        Dim template As DataGridViewComboBoxCell = TryCast(e.Column.CellTemplate, DataGridViewComboBoxCell)
        ' The TypeOf test keeps an already replaced template from being wrapped again; only
        ' DataSource, DisplayMember and ValueMember are copied to the new cell.
        If bMono AndAlso template IsNot Nothing AndAlso Not TypeOf template Is ClsComboBoxCell Then
            e.Column.CellTemplate = New ClsComboBoxCell With {.DataSource = template.DataSource, .DisplayMember = template.DisplayMember, .ValueMember = template.ValueMember}
        End If
        MyBase.OnColumnAdded(e)
    End Sub

    ''' <summary>
    ''' Mono のコンボボックスのセルは値と DisplayMember の名前を対応付けず、値をそのまま表示し、選んだ名前を
    ''' そのまま値として書く。.NETと同じく値を名前で表示し、編集を始めるとその名前を選び、選んだ名前を
    ''' ValueMember の値にして書く
    ''' </summary>
    Private Class ClsComboBoxCell
        Inherits DataGridViewComboBoxCell

        ''' <summary>DataSource の項目のうち sFrom が oValue の項目の sTo（なければ Nothing）</summary>
        Private Function Lookup(ByVal sFrom As String, ByVal oValue As Object, ByVal sTo As String) As Object
            ' Scans the list linearly and returns the sTo value of the first item whose sFrom
            ' value matches by Object.Equals, so types must agree: a boxed Integer 1 does not
            ' match a Long 1.
            If DataSource Is Nothing OrElse String.IsNullOrEmpty(sFrom) OrElse String.IsNullOrEmpty(sTo) Then Return Nothing
            Dim list As IList = ListBindingHelper.GetList(DataSource)
            Dim props As PropertyDescriptorCollection = ListBindingHelper.GetListItemProperties(list)
            If props(sFrom) Is Nothing OrElse props(sTo) Is Nothing Then Return Nothing
            For Each item As Object In list
                If Equals(props(sFrom).GetValue(item), oValue) Then Return props(sTo).GetValue(item)
            Next
            Return Nothing
        End Function

        Protected Overrides Function GetFormattedValue(ByVal value As Object, ByVal rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, ByVal valueTypeConverter As TypeConverter, ByVal formattedValueTypeConverter As TypeConverter, ByVal context As DataGridViewDataErrorContexts) As Object
            ' Shows the DisplayMember of the item whose ValueMember equals the cell value; with no
            ' match or a Nothing name the base formatting is used.
            Dim sName As Object = Lookup(ValueMember, value, DisplayMember)
            If sName IsNot Nothing Then Return sName
            Return MyBase.GetFormattedValue(value, rowIndex, cellStyle, valueTypeConverter, formattedValueTypeConverter, context)
        End Function

        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, ByVal formattedValueTypeConverter As TypeConverter, ByVal valueTypeConverter As TypeConverter) As Object
            ' The reverse mapping: the chosen display text becomes the item's ValueMember value
            ' before it is written, falling back to base parsing.
            Dim oValue As Object = Lookup(DisplayMember, formattedValue, ValueMember)
            If oValue IsNot Nothing Then Return oValue
            Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
        End Function

        Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As DataGridViewCellStyle)
            MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)
            Dim cbo As ComboBox = CType(DataGridView.EditingControl, ComboBox)
            ' Selects the list entry whose text equals the formatted name exactly; FindStringExact
            ' returns -1 when nothing matches, which leaves no item selected.
            If DataSource IsNot Nothing Then cbo.SelectedIndex = cbo.FindStringExact(CStr(initialFormattedValue))
        End Sub
    End Class

    Private Shared ReadOnly fldCurrentCellDirty As FieldInfo = GetType(DataGridView).GetField("isCurrentCellDirty", FLAGS)

    ''' <summary>
    ''' Mono の NotifyCurrentCellDirty は IsCurrentCellDirty を変えず CurrentCellDirtyStateChanged も起こさないので、
    ''' .NETと同じく変更の有無が変わるたびに記録してイベントを起こす
    ''' </summary>
    Public Overrides Sub NotifyCurrentCellDirty(ByVal dirty As Boolean)
        MyBase.NotifyCurrentCellDirty(dirty)
        ' The dirty state is recorded and the event raised only when it actually changes, so
        ' repeated True notifications while typing raise CurrentCellDirtyStateChanged once.
        If bMono AndAlso dirty <> IsCurrentCellDirty Then
            fldCurrentCellDirty.SetValue(Me, dirty)
            OnCurrentCellDirtyStateChanged(EventArgs.Empty)
        End If
    End Sub

    Protected Overrides Sub OnEditingControlShowing(ByVal e As DataGridViewEditingControlShowingEventArgs)
        MyBase.OnEditingControlShowing(e)
        ' Mono の編集ボックスは入力や選択をグリッドに知らせないので、.NETと同じくセルを変更ありにする。
        ' Mono は編集のたびに編集ボックスを作り、編集を確定または取り消すと破棄するので、そこで変更なしに戻す
        If Not bMono Then Exit Sub
        ' A ComboBox reports through SelectedIndexChanged, other editing controls through
        ' TextChanged; handlers are attached to each editing control as it is shown.
        If TypeOf e.Control Is ComboBox Then
            AddHandler DirectCast(e.Control, ComboBox).SelectedIndexChanged, AddressOf EditingControl_ValueChanged
        Else
            AddHandler e.Control.TextChanged, AddressOf EditingControl_ValueChanged
        End If
        AddHandler e.Control.Disposed, AddressOf EditingControl_Disposed
    End Sub

    Private Sub EditingControl_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        If IsCurrentCellInEditMode Then NotifyCurrentCellDirty(True)
    End Sub

    Private Sub EditingControl_Disposed(ByVal sender As Object, ByVal e As EventArgs)
        ' グリッドとともに破棄されるときは.NETと同じく何も起こさない
        If Not Disposing Then NotifyCurrentCellDirty(False)
    End Sub

    Protected Overrides Sub OnUserAddedRow(ByVal e As DataGridViewRowEventArgs)
        ' Mono では新規行の追加をこのクラスで行う
        If Not bMono Then MyBase.OnUserAddedRow(e)
    End Sub

    Protected Overrides Sub OnCellBeginEdit(ByVal e As DataGridViewCellCancelEventArgs)
        MyBase.OnCellBeginEdit(e)
        If bMono AndAlso Not e.Cancel AndAlso e.RowIndex = CurrentCellAddress.Y Then CommitPendingRow()
    End Sub

    Protected Overrides Sub OnValidating(ByVal e As CancelEventArgs)
        ' When the row commit fails e.Cancel keeps the focus in the grid; a pending AddNew row is
        ' not committed on leaving the grid.
        MyBase.OnValidating(e)
        ' .NETと同じく、グリッドを離れるときに現在の行を確定する
        If bMono AndAlso Not e.Cancel AndAlso Manager IsNot Nothing AndAlso CurrentCellAddress.Y >= 0 AndAlso Not OnPendingRow() Then e.Cancel = Not EndRowEdit(Manager)
    End Sub

    Protected Overrides Sub OnCellValidating(ByVal e As DataGridViewCellValidatingEventArgs)
        ' intCommitState goes to 1 here after the value is written, 2 in OnCellValidated, 3 while
        ' OnCellValueChanged restores Mono's late write, then 0; resetting it first keeps an
        ' earlier cell's state from leaking.
        intCommitState = 0
        MyBase.OnCellValidating(e)
        ' A cancelled validation while editing sets the flag so that the next BindingContext read
        ' returns Nothing and Mono's EndEdit does not commit the row.
        bCommitFailed = bMono AndAlso e.Cancel AndAlso IsCurrentCellInEditMode
        ' Mono は CellValidated の後で値を書くので、.NETと同じくここで値を書く（Mono の FormattedValue は解析済みの値）
        If bMono AndAlso Not e.Cancel AndAlso IsCurrentCellInEditMode AndAlso CurrentCellAddress = New Point(e.ColumnIndex, e.RowIndex) Then
            CurrentCell.Value = e.FormattedValue
            intCommitState = 1
        End If
    End Sub

    Protected Overrides Sub OnDataError(ByVal displayErrorDialogIfNoHandler As Boolean, ByVal e As DataGridViewDataErrorEventArgs)
        If bMono AndAlso e.Context = DataGridViewDataErrorContexts.Commit AndAlso IsCurrentCellInEditMode AndAlso Not CanParseEditedValue() Then
            ' Mono は入力した文字を列の型に解析してから CellValidating を起こし、解析できないとすぐ DataError にするので、
            ' .NETと同じく先に入力した文字で CellValidating を起こし、取り消されたら DataError は起こさない
            Dim args As DataGridViewCellValidatingEventArgs = CType(Activator.CreateInstance(GetType(DataGridViewCellValidatingEventArgs), FLAGS, Nothing, New Object() {e.ColumnIndex, e.RowIndex, CurrentCell.EditedFormattedValue}, Nothing), DataGridViewCellValidatingEventArgs)
            ' MyBase is called directly so this class's OnCellValidating neither writes the
            ' unparsable text nor changes intCommitState.
            MyBase.OnCellValidating(args)
            If args.Cancel Then
                bCommitFailed = True
                Exit Sub
            End If
        End If
        MyBase.OnDataError(displayErrorDialogIfNoHandler, e)
        ' Set only for a Commit error while editing that the handler did not turn into an
        ' exception, e.g. a handler that leaves ThrowException False.
        bCommitFailed = bMono AndAlso e.Context = DataGridViewDataErrorContexts.Commit AndAlso IsCurrentCellInEditMode AndAlso Not e.ThrowException
    End Sub

    ''' <summary>編集中のセルに入力した文字を列の型に解析できるか</summary>
    Private Function CanParseEditedValue() As Boolean
        Try
            ' The edited text is parsed with the cell's inherited style; any exception means it
            ' cannot be parsed.
            CurrentCell.ParseFormattedValue(CurrentCell.EditedFormattedValue, CurrentCell.InheritedStyle, Nothing, Nothing)
            Return True
        Catch
            Return False
        End Try
    End Function

    Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
        If Not bMono OrElse e.KeyData <> Keys.Escape Then Return MyBase.ProcessDataGridViewKey(e)
        If IsCurrentCellInEditMode Then
            ' Mono はセルの編集を取り消すと編集ボックスとともにフォーカスを失うので、.NETと同じくグリッドに残す
            MyBase.ProcessDataGridViewKey(e)
            Focus()
            Return True
        End If
        ' .NETと同じく、セルを編集していないときの Esc で、まだ確定していない追加行を取り消す
        Dim cm As CurrencyManager = Manager
        ' The cancel applies only to a real current row whose DataRowView is still new, i.e. made
        ' real by editing but not yet committed with EndCurrentEdit; the pending AddNew row is
        ' left to the base.
        If cm Is Nothing OrElse CurrentCellAddress.Y < 0 OrElse OnPendingRow() OrElse Not (TypeOf cm.Current Is DataRowView AndAlso DirectCast(cm.Current, DataRowView).IsNew) Then Return MyBase.ProcessDataGridViewKey(e)
        Dim col As Integer = CurrentCellAddress.X
        intQuiet += 1
        Try
            DropCurrentCell()
            cm.CancelCurrentEdit()
        Finally
            intQuiet -= 1
        End Try
        ' Setting CurrentCell goes through SetCurrentCellAddressCore, which, unless the position
        ' check defers it, enters the new row again through EnterNewRow.
        CurrentCell = Item(col, NewRowIndex)
        Return True
    End Function

    Protected Overrides Sub OnCellValidated(ByVal e As DataGridViewCellEventArgs)
        MyBase.OnCellValidated(e)
        If intCommitState = 1 Then
            ' Captured after the handlers of CellValidated have run, so any correction they made
            ' is the value restored later.
            objValidatedValue = CurrentCell.Value
            intCommitState = 2
        End If
    End Sub

    Protected Overrides Sub OnCellEndEdit(ByVal e As DataGridViewCellEventArgs)
        intCommitState = 0
        MyBase.OnCellEndEdit(e)
    End Sub

    Protected Overrides Sub OnCellValueChanged(ByVal e As DataGridViewCellEventArgs)
        If intCommitState = 3 Then Exit Sub
        If intCommitState = 2 AndAlso CurrentCellAddress = New Point(e.ColumnIndex, e.RowIndex) Then
            ' Mono が CellValidated の後で値をもう一度書いた：イベントは起こさず、CellValidated を終えたときの値に戻す
            intCommitState = 3
            Try
                If Not Equals(CurrentCell.Value, objValidatedValue) Then CurrentCell.Value = objValidatedValue
            Finally
                intCommitState = 0
            End Try
            Exit Sub
        End If
        ' Any value change on the current row outside internal updates turns a pending row into a
        ' real one before the event is raised.
        If bMono AndAlso intQuiet = 0 AndAlso e.RowIndex >= 0 AndAlso e.RowIndex = CurrentCellAddress.Y Then CommitPendingRow()
        MyBase.OnCellValueChanged(e)
    End Sub

    Protected Overrides Sub OnMouseDoubleClick(ByVal e As MouseEventArgs)
        MyBase.OnMouseDoubleClick(e)
        ' Mono は CellContentDoubleClick を起こさないので、.NETと同じくセルの内容（文字のセルは文字）をダブルクリックしたときに起こす
        If Not bMono OrElse e.Button <> MouseButtons.Left Then Exit Sub
        Dim hti As HitTestInfo = HitTest(e.X, e.Y)
        If hti.Type <> DataGridViewHitTestType.Cell Then Exit Sub
        Dim cell As DataGridViewCell = Item(hti.ColumnIndex, hti.RowIndex)
        Dim rctCell As Rectangle = GetCellDisplayRectangle(hti.ColumnIndex, hti.RowIndex, False)
        ' Content bounds are relative to the cell, so the click point is shifted by the cell's
        ' display position before the test below.
        Dim rctContent As Rectangle = cell.GetContentBounds(hti.RowIndex)
        ' Mono の文字のセルの内容の範囲（GetContentBounds）は配置によらず左端にあるので、文字を描く位置へ移す
        If TypeOf cell Is DataGridViewTextBoxCell Then
            Select Case cell.InheritedStyle.Alignment
                Case DataGridViewContentAlignment.TopRight, DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.BottomRight
                    ' For example, a cell 100 wide with content 30 wide puts right-aligned content
                    ' at X 70 and centred content at X 35.
                    rctContent.X = rctCell.Width - rctContent.Width
                Case DataGridViewContentAlignment.TopCenter, DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.BottomCenter
                    rctContent.X = (rctCell.Width - rctContent.Width) \ 2
            End Select
        End If
        If rctContent.Contains(e.X - rctCell.X, e.Y - rctCell.Y) Then OnCellContentDoubleClick(New DataGridViewCellEventArgs(hti.ColumnIndex, hti.RowIndex))
    End Sub

    Protected Overrides Sub OnDataBindingComplete(ByVal e As DataGridViewBindingCompleteEventArgs)
        ' グリッドの ListChanged の後で動くように、バインドし直すたびに付け直す
        If bMono Then
            If objManager IsNot Nothing Then RemoveHandler objManager.ListChanged, AddressOf Manager_ListChanged
            objManager = Manager
            If objManager IsNot Nothing Then AddHandler objManager.ListChanged, AddressOf Manager_ListChanged
        End If
        MyBase.OnDataBindingComplete(e)
    End Sub

    Private Sub Manager_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
        ' Tracing: with position 2 and an item moved from 2 to 5, the position follows to 5; with
        ' position 5 and an item moved from 3 to 5, the position becomes 3.
        If objManager IsNot Nothing AndAlso e.ListChangedType = ListChangedType.ItemMoved Then
            ' Mono の CurrencyManager は項目が並べ替えで移っても位置を変えないので、.NETと同じく現在の項目の
            ' 移った先へ位置を移し、現在の行をその項目に付いて行かせる
            If e.OldIndex = objManager.Position Then
                objManager.Position = e.NewIndex
            ElseIf e.NewIndex = objManager.Position Then
                objManager.Position = e.OldIndex
            End If
        End If
        If objManager Is Nothing OrElse e.ListChangedType <> ListChangedType.ItemAdded Then Exit Sub
        ' Data rows only: the placeholder, when present, is not counted against the manager's
        ' Count.
        Dim intRows As Integer = Rows.Count - If(HasPlaceholder, 1, 0)
        ' For example, 6 list items and 7 data rows remove row 6; RemoveAtInternal is used so
        ' ClsRowCollection.RemoveAt does not delete a list item, and a current cell on a removed
        ' row is dropped first.
        If intRows > objManager.Count Then
            ' 確定した新規行が二度追加と通知されるので、余分な行を除く
            intQuiet += 1
            Try
                Dim cur As DataGridViewCell = CurrentCell
                Do While intRows > objManager.Count
                    intRows -= 1
                    If cur IsNot Nothing AndAlso cur.RowIndex = intRows Then DropCurrentCell()
                    mtdRemoveAtInternal.Invoke(Rows, New Object() {intRows})
                Loop
            Finally
                intQuiet -= 1
            End Try
            Exit Sub
        End If
        ' The ItemAdded from EnterNewRow's own AddNew needs no syncing or RowsAdded here.
        If bAddingNew Then Exit Sub
        If bSyncPosition AndAlso intQuiet = 0 Then
            bSyncPosition = False
            ' The deferred move from SetCurrentCellAddressCore happens now that the row exists,
            ' only if the position is a data row and differs from the current row.
            If objManager.Position >= 0 AndAlso objManager.Position < intRows AndAlso CurrentCellAddress.Y <> objManager.Position Then
                Dim col As Integer = FirstVisibleColumn(CurrentCellAddress.X)
                If col >= 0 Then CurrentCell = Item(col, objManager.Position)
            End If
        End If
        If NewRowEditing AndAlso CurrentCellAddress.Y >= 0 AndAlso CurrentCellAddress.Y <> NewRowIndex Then
            ' 未確定の新規行の上に表の行が足された：.NETと同じく、下へずれた新規行に現在のセルを置く
            Dim col As Integer = CurrentCellAddress.X
            ' The private fields are written directly, so the move raises no events and bypasses
            ' SetCurrentCellAddressCore.
            fldCurrentCell.SetValue(Me, Item(col, NewRowIndex))
            fldCurrentCellAddress.SetValue(Me, New Point(col, NewRowIndex))
        End If
        ' .NETと同じく、表に足された行にも RowsAdded を起こす
        OnRowsAdded(New DataGridViewRowsAddedEventArgs(e.NewIndex, 1))
    End Sub
End Class
