' Stand-in for the grid of the Telerik UI for WinForms controls, which no registry here serves: RadGridView on a
' DataGridView, its columns, conditional formatting, sort and group descriptors, and the cell elements and event
' arguments its CellFormatting handlers receive. Written from the program's callers.

Namespace Global.Telerik.WinControls

    Public Enum ValueResetFlags
        Local
    End Enum

    ' A style property of a cell element, named as the element's own property.
    Public Class RadProperty
        Friend ReadOnly Name As String
        Friend Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class VisualElement
        Public Shared ReadOnly BackColorProperty As New RadProperty("BackColor")
        Public Shared ReadOnly ForeColorProperty As New RadProperty("ForeColor")
        Public Shared ReadOnly FontProperty As New RadProperty("Font")
        Private kept As VisualElement

        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font

        ' Keeps the style the grid gave the element, before the CellFormatting handlers set their own.
        Friend Sub Keep()
            kept = CType(MemberwiseClone(), VisualElement)
        End Sub

        ' Takes a property back to the style the grid gave the element.
        Public Sub ResetValue(p As RadProperty, flags As ValueResetFlags)
            ' The flags argument is ignored: every reset copies the property back from the copy
            ' Keep made before the handlers ran. In Telerik, ResetValue clears only the value
            ' layer that the flags name.
            Dim prop = GetType(Telerik.WinControls.UI.LightVisualElement).GetProperty(p.Name)
            prop.SetValue(Me, prop.GetValue(kept))
        End Sub
    End Class

End Namespace

Namespace Global.Telerik.WinControls.Data

    Public Class SortDescriptor
        Public Property PropertyName As String
    End Class

    ' Groups are shown as rows sorted by the group names; a DataGridView draws no group headers.
    Public Class GroupDescriptor
        Public Property Format As String
        Public ReadOnly Property GroupNames As New List(Of SortDescriptor)
    End Class

End Namespace

Namespace Global.Telerik.WinControls.UI

    Public Enum GridViewSelectionMode
        FullRowSelect
    End Enum

    Public Enum ConditionTypes
        Equal
        NotEqual
        Greater
        GreaterOrEqual
        Less
        LessOrEqual
        NotBetween
    End Enum

    Public Class LightVisualElement
        Inherits Telerik.WinControls.VisualElement
        Public Shared ReadOnly DrawFillProperty As New Telerik.WinControls.RadProperty("DrawFill")
        Public Shared ReadOnly DrawTextProperty As New Telerik.WinControls.RadProperty("DrawText")
        Public Shared ReadOnly ImageProperty As New Telerik.WinControls.RadProperty("Image")
        Public Property DrawFill As Boolean
        Public Property DrawText As Boolean = True
        Public Property BackColor2 As Color
        Public Property Image As Image
        Public Property Text As String
    End Class

    ' One cell as it is painted. What the handlers set here is what the cell shows.
    Public Class GridCellElement
        Inherits LightVisualElement
        Private _value As Object

        Friend Sub New(row As DataGridViewRow, column As DataGridViewColumn)
            RowInfo = row
            ColumnInfo = column
            Dim c = TryCast(column, GridViewDataColumn)
            If c IsNot Nothing Then Alignment = c.TextAlignment
        End Sub

        Public ReadOnly Property RowInfo As DataGridViewRow
        Public ReadOnly Property ColumnInfo As DataGridViewColumn
        Friend Property Alignment As ContentAlignment = ContentAlignment.MiddleLeft

        Public ReadOnly Property RowIndex As Integer
            Get
                Return RowInfo.Index
            End Get
        End Property

        ' Setting the value shows it in the column's format.
        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(v As Object)
                _value = v
                Dim c = TryCast(ColumnInfo, GridViewDataColumn)
                If v Is Nothing OrElse IsDBNull(v) OrElse TypeOf c Is GridViewImageColumn Then
                    Text = ""
                ElseIf c IsNot Nothing AndAlso c.FormatString <> "" Then
                    Text = String.Format(c.FormatString, v)
                Else
                    Text = Convert.ToString(v)
                End If
            End Set
        End Property
    End Class

    Public Class CellFormattingEventArgs
        Inherits EventArgs
        Public Sub New(element As GridCellElement)
            CellElement = element
        End Sub
        Public ReadOnly Property CellElement As GridCellElement
    End Class

    Public Class CurrentCellChangedEventArgs
        Inherits EventArgs
    End Class

    Public Class ConditionalFormattingObject
        Public Property Name As String
        Public Property ConditionType As ConditionTypes
        Public Property TValue1 As String
        Public Property CellBackColor As Color
        Public Property CellForeColor As Color
        Public Property RowBackColor As Color
        Public Property RowForeColor As Color
        Public Property TextAlignment As ContentAlignment
        Public Property RowTextAlignment As ContentAlignment

        ' Numbers compare as numbers, anything else as text; an empty value only counts as not equal.
        Friend Function Matches(v As Object) As Boolean
            If v Is Nothing OrElse IsDBNull(v) Then Return ConditionType = ConditionTypes.NotEqual
            Dim s = Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
            Dim a, b As Double
            Dim c As Integer
            If Double.TryParse(s, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, a) AndAlso
               Double.TryParse(TValue1, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, b) Then
                c = a.CompareTo(b)
            Else
                c = String.CompareOrdinal(s, TValue1)
            End If
            Select Case ConditionType
                Case ConditionTypes.Equal : Return c = 0
                Case ConditionTypes.Greater : Return c > 0
                Case ConditionTypes.GreaterOrEqual : Return c >= 0
                Case ConditionTypes.Less : Return c < 0
                Case ConditionTypes.LessOrEqual : Return c <= 0
                Case Else : Return c <> 0 ' NotEqual, and NotBetween, whose range is TValue1 alone (no second value is set)
            End Select
        End Function
    End Class

    Public Class GridViewDataColumn
        Inherits DataGridViewColumn

        Public Sub New()
            MyBase.New(New DataGridViewTextBoxCell())
        End Sub

        Public Property FieldName As String
            Get
                Return DataPropertyName
            End Get
            Set(value As String)
                DataPropertyName = value
            End Set
        End Property

        Public Property IsVisible As Boolean
            Get
                Return Visible
            End Get
            Set(value As Boolean)
                Visible = value
            End Set
        End Property

        Public Property FormatString As String
        Public Property TextAlignment As ContentAlignment = ContentAlignment.MiddleLeft
        Public Property DataType As Type
        Public Property IsAutoGenerated As Boolean
        ''' <summary>
        ''' AllowGroup, AllowResize and AllowSort are only stored, and nothing here reads them. In
        ''' Telerik, AllowResize set to False stops the user resizing the column, and AllowSort set
        ''' to False stops header sorting.
        ''' </summary>
        Public Property AllowGroup As Boolean
        Public Property AllowResize As Boolean
        Public Property AllowSort As Boolean
        Public ReadOnly Property ConditionalFormattingObjectList As New List(Of ConditionalFormattingObject)
    End Class

    Public Class GridViewTextBoxColumn
        Inherits GridViewDataColumn
        ''' <summary>
        ''' MaxLength is only stored, so no editor text is limited. In Telerik, it caps the length
        ''' of text typed into the column's editor.
        ''' </summary>
        Public Property MaxLength As Integer
    End Class

    Public Class GridViewDecimalColumn
        Inherits GridViewDataColumn
    End Class

    Public Class GridViewDateTimeColumn
        Inherits GridViewDataColumn
        Public Property Format As DateTimePickerFormat
        Public Property CustomFormat As String
    End Class

    ' Shows the image a handler sets, or the picture held in the field's bytes.
    Public Class GridViewImageColumn
        Inherits GridViewDataColumn
    End Class

    Public Class RadGridView
        Inherits DataGridView

        Public Shadows Event CellFormatting(sender As Object, e As CellFormattingEventArgs)
        Public Shadows Event CurrentCellChanged(sender As Object, e As CurrentCellChangedEventArgs)

        Public Sub New()
            AutoGenerateColumns = False
        End Sub

        ' The grid is its own template: Me.Grid.MasterTemplate.Columns is Me.Grid.Columns.
        Public ReadOnly Property MasterTemplate As RadGridView
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property RootElement As New RootRadElement
        ''' <summary>
        ''' Sort and group descriptors take effect only when ApplySort runs after a data binding
        ''' completes. Adding one to a grid that is already bound leaves the rows unsorted until the
        ''' next binding. In Telerik, a change to either collection re-sorts or regroups at once.
        ''' </summary>
        Public ReadOnly Property SortDescriptors As New List(Of Telerik.WinControls.Data.SortDescriptor)
        Public ReadOnly Property GroupDescriptors As New List(Of Telerik.WinControls.Data.GroupDescriptor)
        ''' <summary>
        ''' ThemeName through AllowEditRow are only stored, and nothing here reads them. In Telerik,
        ''' ThemeName applies a theme, ShowGroupPanel shows the group panel and AllowEditRow set to
        ''' False makes the rows read-only. Here none of these change what the DataGridView shows or
        ''' allows.
        ''' </summary>
        Public Property ThemeName As String
        Public Property AutoSizeRows As Boolean
        Public Property AutoScroll As Boolean
        Public Property EnableHotTracking As Boolean
        Public Property ShowGroupPanel As Boolean
        Public Property EnableGrouping As Boolean
        Public Property EnableSorting As Boolean
        Public Property AutoExpandGroups As Boolean
        Public Property AllowColumnChooser As Boolean
        Public Property AllowDragToGroup As Boolean
        Public Property AllowEditRow As Boolean

        Public Property AllowAddNewRow As Boolean
            Get
                Return AllowUserToAddRows
            End Get
            Set(value As Boolean)
                AllowUserToAddRows = value
            End Set
        End Property

        Public Property AllowDeleteRow As Boolean
            Get
                Return AllowUserToDeleteRows
            End Get
            Set(value As Boolean)
                AllowUserToDeleteRows = value
            End Set
        End Property

        Public Property AllowColumnReorder As Boolean
            Get
                Return AllowUserToOrderColumns
            End Get
            Set(value As Boolean)
                AllowUserToOrderColumns = value
            End Set
        End Property

        Public Property AllowColumnResize As Boolean
            Get
                Return AllowUserToResizeColumns
            End Get
            Set(value As Boolean)
                AllowUserToResizeColumns = value
            End Set
        End Property

        Public Property AllowRowResize As Boolean
            Get
                Return AllowUserToResizeRows
            End Get
            Set(value As Boolean)
                AllowUserToResizeRows = value
            End Set
        End Property

        Public Property ShowRowHeaderColumn As Boolean
            Get
                Return RowHeadersVisible
            End Get
            Set(value As Boolean)
                RowHeadersVisible = value
            End Set
        End Property

        Public Shadows Property SelectionMode As GridViewSelectionMode
            Get
                ' The getter always returns FullRowSelect, and the setter ignores its argument and
                ' forces full-row selection. In Telerik, the mode that was set is kept and
                ' applied, for example cell selection.
                Return GridViewSelectionMode.FullRowSelect
            End Get
            Set(value As GridViewSelectionMode)
                MyBase.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            End Set
        End Property

        ' Nothing when there is no current cell.
        Public Shadows ReadOnly Property CurrentCell As GridCellElement
            Get
                If MyBase.CurrentCell Is Nothing Then Return Nothing
                ' A new element is made on each read, and its Value, Text and colours are never
                ' filled in. In Telerik, CurrentCell is the cell's live element and its Value
                ' holds the cell's value. Setting a style on this element here changes nothing
                ' that is painted.
                Return New GridCellElement(CurrentRow, Columns(MyBase.CurrentCell.ColumnIndex))
            End Get
        End Property

        Protected Overrides Sub OnCurrentCellChanged(e As EventArgs)
            MyBase.OnCurrentCellChanged(e)
            RaiseEvent CurrentCellChanged(Me, New CurrentCellChangedEventArgs())
        End Sub

        ' A DoubleClick handler may close the grid's form; the DataGridView's own hit test after it then finds no grid.
        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            Try
                MyBase.OnDoubleClick(e)
            Catch ex As ObjectDisposedException When IsDisposed
            End Try
        End Sub

        Protected Overrides Sub OnBackColorChanged(e As EventArgs)
            MyBase.OnBackColorChanged(e)
            BackgroundColor = BackColor
        End Sub

        ' Under Mono a BindingSource drops a DataMember naming a relation of a parent BindingSource that is not yet
        ' initialised, as in the designers. The grid keeps the name and sets it again before it binds.
        Private relation As String

        Private boundList As System.ComponentModel.IBindingList

        Protected Overrides Sub OnDataSourceChanged(e As EventArgs)
            MyBase.OnDataSourceChanged(e)
            If boundList IsNot Nothing Then RemoveHandler boundList.ListChanged, AddressOf ListReset
            boundList = TryCast(DataSource, System.ComponentModel.IBindingList)
            If boundList IsNot Nothing Then AddHandler boundList.ListChanged, AddressOf ListReset
            Dim bs = TryCast(DataSource, BindingSource)
            If bs Is Nothing Then Return
            relation = bs.DataMember
            RemoveHandler bs.DataMemberChanged, AddressOf KeepRelation
            AddHandler bs.DataMemberChanged, AddressOf KeepRelation
        End Sub

        ' Mono's DataGridView finds each column's field only when it binds (at the latest when its window is made),
        ' not when the list is reset or gains fields, so a shown grid binds again then.
        Private Sub ListReset(sender As Object, e As System.ComponentModel.ListChangedEventArgs)
            If IsHandleCreated AndAlso (e.ListChangedType = System.ComponentModel.ListChangedType.Reset OrElse e.ListChangedType = System.ComponentModel.ListChangedType.PropertyDescriptorAdded) Then
                OnBindingContextChanged(EventArgs.Empty)
            End If
        End Sub

        Private Sub KeepRelation(sender As Object, e As EventArgs)
            If sender Is DataSource AndAlso CType(sender, BindingSource).DataMember <> "" Then relation = CType(sender, BindingSource).DataMember
        End Sub

        Private Sub BindRelation()
            Dim bs = TryCast(DataSource, BindingSource)
            If bs IsNot Nothing AndAlso TypeOf bs.DataSource Is BindingSource AndAlso relation <> "" Then bs.DataMember = relation
        End Sub

        Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
            BindRelation()
            MyBase.OnBindingContextChanged(e)
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            BindRelation()
            MyBase.OnHandleCreated(e)
        End Sub

        Protected Overrides Sub OnDataBindingComplete(e As DataGridViewBindingCompleteEventArgs)
            MyBase.OnDataBindingComplete(e)
            ApplySort()
            FitRows()
        End Sub

        ' Group names, then sort descriptors, order the rows of the bound list.
        Private Sub ApplySort()
            Dim bs = TryCast(DataSource, BindingSource)
            If bs Is Nothing Then Return
            Dim wanted As New List(Of Telerik.WinControls.Data.SortDescriptor)
            For Each g In GroupDescriptors
                wanted.AddRange(g.GroupNames)
            Next
            wanted.AddRange(SortDescriptors)
            Dim names As New List(Of String)
            For Each s In wanted
                ' The list's own spelling of the name, as the sort needs it.
                Dim p = bs.GetItemProperties(Nothing).Find(s.PropertyName, True)
                If p IsNot Nothing Then names.Add(p.Name)
            Next
            If names.Count > 0 AndAlso bs.Sort <> String.Join(", ", names) Then bs.Sort = String.Join(", ", names)
        End Sub

        Protected Overrides Sub OnRowsAdded(e As DataGridViewRowsAddedEventArgs)
            MyBase.OnRowsAdded(e)
            FitRows()
        End Sub

        Protected Overrides Sub OnRowsRemoved(e As DataGridViewRowsRemovedEventArgs)
            MyBase.OnRowsRemoved(e)
            FitRows()
        End Sub

        ' An AutoSize grid is as large as its visible columns and rows.
        Public Overrides Function GetPreferredSize(proposedSize As Size) As Size
            If Not AutoSize Then Return MyBase.GetPreferredSize(proposedSize)
            ' Mono's GetColumnsWidth counts no column as visible, so the widths are summed here.
            Return New Size(Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).Sum(Function(c) c.Width) + If(RowHeadersVisible, RowHeadersWidth, 0) + 2,
                            Rows.GetRowsHeight(DataGridViewElementStates.Visible) + If(ColumnHeadersVisible, ColumnHeadersHeight, 0) + 2)
        End Function

        Private Sub FitRows()
            If AutoSize Then Size = GetPreferredSize(Size.Empty)
        End Sub

        ' Each data cell is painted from an element that the conditional formatting, then the CellFormatting
        ' handlers, have set.
        Protected Overrides Sub OnCellPainting(e As DataGridViewCellPaintingEventArgs)
            MyBase.OnCellPainting(e)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            ' A fresh element is built for every paint, so a style that a handler sets without
            ' resetting it cannot carry over to another cell. In Telerik, cell elements are reused
            ' as the grid scrolls, and such a style does carry over unless ResetValue clears it.
            Dim el As New GridCellElement(Rows(e.RowIndex), Columns(e.ColumnIndex))
            el.BackColor = e.CellStyle.BackColor
            el.ForeColor = e.CellStyle.ForeColor
            el.Font = e.CellStyle.Font
            Try
                el.Value = e.Value
                Dim bytes = TryCast(e.Value, Byte())
                If bytes IsNot Nothing AndAlso bytes.Length > 0 Then el.Image = Image.FromStream(New IO.MemoryStream(bytes))
                ApplyConditions(el)
                el.Keep()
                RaiseEvent CellFormatting(Me, New CellFormattingEventArgs(el))
            Catch ex As Exception
                ' As with On Error in the program's own handlers, the cell keeps what was set before the error.
            End Try

            e.PaintBackground(e.ClipBounds, False)
            Dim r As New Rectangle(e.CellBounds.X, e.CellBounds.Y, e.CellBounds.Width - 1, e.CellBounds.Height - 1)
            If el.DrawFill Then
                Using b As New SolidBrush(el.BackColor)
                    e.Graphics.FillRectangle(b, r)
                End Using
            End If
            If el.Image IsNot Nothing Then
                ' The scale k never exceeds 1, so images are shrunk to fit the cell but never
                ' enlarged. For example, a 200x100 image in a 49x19 cell gives k = min(0.245,
                ' 0.19) = 0.19 and is drawn 38x19, centred.
                Dim k = Math.Min(1.0, Math.Min(r.Width / el.Image.Width, r.Height / el.Image.Height))
                Dim w = CInt(el.Image.Width * k), h = CInt(el.Image.Height * k)
                e.Graphics.DrawImage(el.Image, r.X + (r.Width - w) \ 2, r.Y + (r.Height - h) \ 2, w, h)
            End If
            If el.DrawText Then TextRenderer.DrawText(e.Graphics, el.Text, el.Font, r, el.ForeColor, TextFlags(el.Alignment))
            If (e.State And DataGridViewElementStates.Selected) <> 0 Then
                Using b As New SolidBrush(Color.FromArgb(64, e.CellStyle.SelectionBackColor))
                    e.Graphics.FillRectangle(b, r)
                End Using
            End If
            e.Handled = True
        End Sub

        ' In list order, later matches over earlier ones: row colours of every column's matches, then this column's
        ' cell colours.
        Private Sub ApplyConditions(el As GridCellElement)
            For Each col As DataGridViewColumn In Columns
                Dim dc = TryCast(col, GridViewDataColumn)
                If dc Is Nothing Then Continue For
                For Each f In dc.ConditionalFormattingObjectList
                    If Not f.Matches(el.RowInfo.Cells(col.Index).Value) Then Continue For
                    If Not f.RowBackColor.IsEmpty Then el.BackColor = f.RowBackColor : el.DrawFill = True
                    If Not f.RowForeColor.IsEmpty Then el.ForeColor = f.RowForeColor
                    If f.RowTextAlignment <> 0 Then el.Alignment = f.RowTextAlignment
                Next
            Next
            Dim own = TryCast(el.ColumnInfo, GridViewDataColumn)
            If own Is Nothing Then Return
            For Each f In own.ConditionalFormattingObjectList
                If Not f.Matches(el.RowInfo.Cells(own.Index).Value) Then Continue For
                If Not f.CellBackColor.IsEmpty Then el.BackColor = f.CellBackColor : el.DrawFill = True
                If Not f.CellForeColor.IsEmpty Then el.ForeColor = f.CellForeColor
                If f.TextAlignment <> 0 Then el.Alignment = f.TextAlignment
            Next
        End Sub

        Friend Shared Function TextFlags(a As ContentAlignment) As TextFormatFlags
            Dim f = TextFormatFlags.SingleLine Or TextFormatFlags.NoPrefix Or TextFormatFlags.EndEllipsis
            If (a And (ContentAlignment.TopCenter Or ContentAlignment.MiddleCenter Or ContentAlignment.BottomCenter)) <> 0 Then f = f Or TextFormatFlags.HorizontalCenter
            If (a And (ContentAlignment.TopRight Or ContentAlignment.MiddleRight Or ContentAlignment.BottomRight)) <> 0 Then f = f Or TextFormatFlags.Right
            If (a And (ContentAlignment.TopLeft Or ContentAlignment.TopCenter Or ContentAlignment.TopRight)) <> 0 Then
                f = f Or TextFormatFlags.Top
            ElseIf (a And (ContentAlignment.BottomLeft Or ContentAlignment.BottomCenter Or ContentAlignment.BottomRight)) <> 0 Then
                f = f Or TextFormatFlags.Bottom
            Else
                f = f Or TextFormatFlags.VerticalCenter
            End If
            Return f
        End Function
    End Class

End Namespace
