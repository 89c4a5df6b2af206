' Stand-in for the Telerik UI for WinForms controls other than the grid, which no registry here serves: RadForm,
' RadButton, RadMenu, RadTextBox, RadGroupBox, RadPanel, RadRadioButton, RadProgressBar, RadCalendar, the list
' controls, themes, RadThemeManager, RadReminder, RootRadElement and enums. Each derives from the nearest Windows
' Forms control, with the members the program uses, written from the program's callers. Themes, the theme manager,
' the reminder and RootRadElement keep their settings and do nothing else.

Namespace Global.Telerik.WinControls

    Public Enum RadAutoSizeMode
        WrapAroundChildren
    End Enum

    Public Enum RadFitToSizeMode
        FitToParentBounds
    End Enum

    Public Class RootRadElement
        Public Property ApplyShapeToControl As Boolean
        Public Property Alignment As ContentAlignment
        Public Property AngleTransform As Single
        Public Property FlipText As Boolean
        Public Property ForeColor As Color
        Public Property Margin As Padding
        Public Property Padding As Padding
        Public Property StretchHorizontally As Boolean
        Public Property StretchVertically As Boolean
        Public Property Text As String
        Public Property TextOrientation As Orientation
        Public Property AutoSizeMode As RadAutoSizeMode
        Public Property FitToSizeMode As RadFitToSizeMode
    End Class

    Public Class RadThemeManager
        Inherits System.ComponentModel.Component
    End Class

    ' The base of the menu items that a menu's and a menu item's Items take.
    Public Class RadItem
        Inherits ToolStripMenuItem
    End Class

End Namespace

Namespace Global.Telerik.WinControls.Enumerations

    ''' <summary>
    ''' Only Off and On: Telerik's enum also has Indeterminate, which this RadioButton-based stub
    ''' cannot hold.
    ''' </summary>
    Public Enum ToggleState
        Off
        [On]
    End Enum

End Namespace

Namespace Global.Telerik.WinControls.Themes

    Public Class Office2007SilverTheme
        Inherits System.ComponentModel.Component
    End Class

    Public Class Windows7Theme
        Inherits System.ComponentModel.Component
    End Class

    Public Class AquaTheme
        Inherits System.ComponentModel.Component
    End Class

    Public Class BreezeTheme
        Inherits System.ComponentModel.Component
    End Class

    Public Class DesertTheme
        Inherits System.ComponentModel.Component
    End Class

    Public Class TelerikTheme
        Inherits System.ComponentModel.Component
    End Class

End Namespace

Namespace Global.Telerik.WinControls.UI.Data

    ''' <summary>
    ''' This stub is empty, while Telerik's carries the new Position, so handlers get nothing from
    ''' it and must read the sender's SelectedIndex.
    ''' </summary>
    Public Class PositionChangedEventArgs
        Inherits EventArgs
    End Class

End Namespace

Namespace Global.Telerik.WinControls.UI

    Public Class RadForm
        Inherits Form
        Implements System.ComponentModel.ISupportInitialize
        Public ReadOnly Property RootElement As New RootRadElement
        ''' <summary>
        ''' This stub only stores the name and never applies a theme, while Telerik restyles the
        ''' control with the theme that ThemeName names.
        ''' </summary>
        Public Property ThemeName As String

        ' The form's own Font does not rescale its layout: its designer keeps the scale it recorded (Vs: 6x13 with a 15.75pt Font).
        Protected Overrides Sub OnFontChanged(e As EventArgs)
            If AutoScaleMode = AutoScaleMode.Font Then AutoScaleDimensions = CurrentAutoScaleDimensions
            MyBase.OnFontChanged(e)
        End Sub

        ' Mono's Form.OnLayout lays out an AutoSize form's controls only when the form changes size.
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            Dim before = Size
            MyBase.OnLayout(e)
            If AutoSize AndAlso Size = before Then LayoutEngine.Layout(Me, e)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadButton
        Inherits Button
        Implements System.ComponentModel.ISupportInitialize
        Public Property ThemeName As String
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadMenu
        Inherits MenuStrip
        Implements System.ComponentModel.ISupportInitialize
        Public Property ThemeName As String
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ' Items are the item's submenu.
    Public Class RadMenuItem
        Inherits Telerik.WinControls.RadItem
        Public ReadOnly Property Items As ToolStripItemCollection
            Get
                Return DropDownItems
            End Get
        End Property
    End Class

    Public Class RadMenuButtonItem
        Inherits ToolStripButton
    End Class

    Public Class RadTextBox
        Inherits TextBox
        Implements System.ComponentModel.ISupportInitialize
        Public ReadOnly Property RootElement As New RootRadElement
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadPanel
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ' HeaderText is the caption.
    Public Class RadGroupBox
        Inherits GroupBox
        Implements System.ComponentModel.ISupportInitialize
        Public ReadOnly Property RootElement As New RootRadElement
        Public Property HeaderMargin As Padding
        Public Property HeaderImageIndex As Integer
        Public Property HeaderImageKey As String
        Public Property FooterImageIndex As Integer
        Public Property FooterImageKey As String

        Public Property HeaderText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' This stub is empty, while Telerik's carries the new ToggleState, so handlers must read the
    ''' button's ToggleState or Checked instead.
    ''' </summary>
    Public Class StateChangedEventArgs
        Inherits EventArgs
    End Class

    Public Class RadRadioButton
        Inherits RadioButton
        Implements System.ComponentModel.ISupportInitialize

        Public Event ToggleStateChanged(sender As Object, args As StateChangedEventArgs)

        Public Property ToggleState As Telerik.WinControls.Enumerations.ToggleState
            Get
                Return If(Checked, Telerik.WinControls.Enumerations.ToggleState.On, Telerik.WinControls.Enumerations.ToggleState.Off)
            End Get
            Set(value As Telerik.WinControls.Enumerations.ToggleState)
                Checked = (value = Telerik.WinControls.Enumerations.ToggleState.On)
            End Set
        End Property

        Public ReadOnly Property IsChecked As Boolean
            Get
                Return Checked
            End Get
        End Property

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            RaiseEvent ToggleStateChanged(Me, New StateChangedEventArgs())
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ' Value1 is the bar's value; the Text is drawn on the bar.
    Public Class RadProgressBar
        Inherits ProgressBar
        Implements System.ComponentModel.ISupportInitialize
        Public Property ThemeName As String
        ''' <summary>
        ''' This stub only stores Dash and SeparatorWidth and draws a plain progress bar, without
        ''' the dashed segments Telerik draws when Dash is on.
        ''' </summary>
        Public Property Dash As Boolean
        Public Property SeparatorWidth As Integer
        Public Property TextAlignment As ContentAlignment = ContentAlignment.MiddleCenter

        Public Property Value1 As Integer
            Get
                Return Value
            End Get
            Set(v As Integer)
                Value = v
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, SystemColors.ControlText, RadGridView.TextFlags(TextAlignment))
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadCalendar
        Inherits MonthCalendar
        Implements System.ComponentModel.ISupportInitialize
        ''' <summary>
        ''' In this stub SelectedDates is a separate list: picking a day does not add to it, and
        ''' adding a date selects nothing, while Telerik's SelectedDates is the calendar's
        ''' selection. SelectedDate below maps to SelectionStart instead.
        ''' </summary>
        Public ReadOnly Property SelectedDates As New List(Of Date)
        Public Property CellAlign As ContentAlignment
        Public Property Culture As Globalization.CultureInfo
        Public Property HeaderHeight As Integer
        Public Property HeaderWidth As Integer
        Public Property TitleAlign As System.Windows.Forms.VisualStyles.ContentAlignment
        Public Property NavigationNextImage As Image
        Public Property NavigationPrevImage As Image
        Public Property FastNavigationNextImage As Image
        Public Property FastNavigationPrevImage As Image

        Public Property SelectedDate As Date
            Get
                Return SelectionStart
            End Get
            Set(value As Date)
                SetDate(value)
            End Set
        End Property

        Public Property RangeMaxDate As Date
            Get
                Return MaxDate
            End Get
            Set(value As Date)
                MaxDate = value
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            ' Mono draws a day only if its text line fits in Font.Height, and snaps the size to one or two months:
            ' at 8.25pt neither holds (no days, two months wide); at 12pt the month fits the designed 257x228.
            Font = New Font(Font.FontFamily, 12)
        End Sub
    End Class

    Public Class RadListDataItem
        Public Property Text As String
        Public Property Selected As Boolean
        Public Property Font As Font
        Public Property TextWrap As Boolean
        Public Property ImageAlignment As ContentAlignment

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    Public Class RadDropDownList
        Inherits ComboBox
        Implements System.ComponentModel.ISupportInitialize

        Public Shadows Event SelectedIndexChanged(sender As Object, e As Telerik.WinControls.UI.Data.PositionChangedEventArgs)

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub

        Public Property DefaultItemsCountInDropDown As Integer
        Public Property ShowImageInEditorArea As Boolean

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent SelectedIndexChanged(Me, New Telerik.WinControls.UI.Data.PositionChangedEventArgs())
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        ' An item marked Selected becomes the selection.
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            For i = 0 To Items.Count - 1
                Dim item = TryCast(Items(i), RadListDataItem)
                If item IsNot Nothing AndAlso item.Selected AndAlso SelectedIndex <> i Then SelectedIndex = i
            Next
        End Sub
    End Class

    Public Class RadListControl
        Inherits ListBox
        Implements System.ComponentModel.ISupportInitialize

        Public Shadows Event SelectedIndexChanged(sender As Object, e As Telerik.WinControls.UI.Data.PositionChangedEventArgs)

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent SelectedIndexChanged(Me, New Telerik.WinControls.UI.Data.PositionChangedEventArgs())
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadReminder
        Inherits System.ComponentModel.Component
        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
        Public Property StartNotification As TimeSpan
        Public Property ThemeName As String
        Public Property TimeInterval As Integer
    End Class

End Namespace
