' Stand-in for the estimating host's plug-in library (namespace DaikaHyoCalcPlugin), which no package
' registry serves. It holds only the types and members that LandConsolidationProject uses, as thin
' subclasses of the Windows Forms controls (or DataSet, or a plain class); designer-only settings
' (colour schemes, visual styles, print margins, messages) are plain properties.

Namespace DaikaHyoCalcPlugin

    ''' <summary>The host's plug-in; frmPlugin only names the type.</summary>
    Public Class Plugin
    End Class

    Public Class FormEx
        Inherits Form

        Public Property MoveFocusNextKey As Keys
        Public Property MoveFocusPrevKey As Keys
    End Class

    Public Class dstPluginSetting
        Inherits DataSet
    End Class

    Public Class ucTab
        Inherits TabControl
        Implements ISupportInitialize

        Public Property Office2007ColorScheme As UI.Office2007ColorScheme
        Public Property VisualStyle As UI.Tab.TabVisualStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ucGroupBox
        Inherits GroupBox
        Implements ISupportInitialize

        Public Property FadeIn As Boolean
        Public Property MinimumHeight As Integer
        Public Property MinimumWidth As Integer
        Public Property Office2007ColorScheme As UI.Office2007ColorScheme
        Public Property SizeStep As Integer
        Public Property TimeStep As Integer
        Public Property VisualStyle As UI.Dock.PanelVisualStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ucButton
        Inherits Button

        Private _icon As Icon

        Public Property DualText As String
        Public Property DualTextFont As Font
        Public Property DualTextLocation As Point
        Public Property DummyButton As Boolean
        Public Property ImageHorizontalAlignment As EditControls.ImageHorizontalAlignment
        Public Property ImageSize As Size
        Public Property ImageVerticalAlignment As EditControls.ImageVerticalAlignment
        Public Property Message As String
        Public Property MessageLabelCommand As Ribbon.LabelCommand
        Public Property MessageObject As Object
        Public Property MessageToolStripStatusLabel As ToolStripStatusLabel
        Public Property Office2007ColorScheme As UI.Office2007ColorScheme
        Public Property VisualStyle As UI.VisualStyle

        ''' <summary>The button shows its icon as its image.</summary>
        Public Property Icon As Icon
            Get
                Return _icon
            End Get
            Set(value As Icon)
                _icon = value
                Image = If(value Is Nothing, Nothing, value.ToBitmap())
            End Set
        End Property
    End Class

    Public Class ucComboBox
        Inherits ComboBox

        Public Enum Action
            All
        End Enum

        Public Property ForcusAction As Action
        Public Property Initialize As Boolean
        Public Property Message As String
        Public Property MessageLabelCommand As Ribbon.LabelCommand
        Public Property MessageObject As Object
        Public Property MessageToolStripStatusLabel As ToolStripStatusLabel
        Public Property Office2007ColorScheme As UI.Office2007ColorScheme
        Public Property VisualStyle As UI.VisualStyle

        ''' <summary>A drop-down list: the user picks one of the items and types nothing.</summary>
        Public Property ComboStyle As EditControls.ComboStyle
            Get
                Return EditControls.ComboStyle.DropDownList
            End Get
            Set(value As EditControls.ComboStyle)
                DropDownStyle = ComboBoxStyle.DropDownList
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A text box that holds a Decimal Value, shows it through FormatString, and reads back what the
    ''' user types.
    ''' </summary>
    Public Class ucNumericEditBox
        Inherits TextBox

        Public Enum Action
            All
        End Enum

        Private _value As Decimal
        Private showingValue As Boolean

        Public Property ForcusAction As Action
        Public Property FormatString As String = "#,##0.00"
        Public Property Message As String
        Public Property MessageLabelCommand As Ribbon.LabelCommand
        Public Property MessageObject As Object
        Public Property MessageToolStripStatusLabel As ToolStripStatusLabel
        Public Property Office2007ColorScheme As GridEX.Office2007ColorScheme
        Public Property SkipByLength As Boolean
        Public Property ValueType As GridEX.NumericEditValueType
        Public Property VisualStyle As GridEX.VisualStyle

        Public Property Value As Decimal
            Get
                Return _value
            End Get
            Set(value As Decimal)
                _value = value
                showingValue = True
                Text = value.ToString(FormatString)
                showingValue = False
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not showingValue Then
                Decimal.TryParse(Text, NumberStyles.Number, CultureInfo.CurrentCulture, _value)
            End If
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            Value = _value
            MyBase.OnLeave(e)
        End Sub
    End Class

    ''' <summary>A grid that shows the rows of its DataSource; the user adds and deletes none.</summary>
    Public Class ucGridEx
        Inherits DataGridView

        Public Sub New()
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
        End Sub

        Public Property AlternatingColors As Boolean
        Public Property ColumnAutoResize As Boolean
        Public Property ColumnSetHeaders As GridEX.InheritableBoolean
        Public Property CtrlColumn As Object
        Public Property DataFont As Font
        Public Property DesignTimeLayout As GridEX.GridEXLayout
        Public Property EmptyRows As Boolean
        Public Property GroupByBoxVisible As Boolean
        Public Property HeaderFont As Font
        Public Property HeaderPrint As Boolean
        Public Property Hierarchical As Boolean
        Public Property LeftMargin As Single
        Public Property Message As String
        Public Property MessageLabelCommand As Ribbon.LabelCommand
        Public Property MessageObject As Object
        Public Property MessageToolStripStatusLabel As ToolStripStatusLabel
        Public Property Office2007ColorScheme As GridEX.Office2007ColorScheme
        Public Property PrintHeight As Single
        Public Property PrintWidth As Single
        Public Property RowHeight As Single
        Public Property SortID As String
        Public Property TagCount As Integer
        Public Property TagLine As Boolean
        Public Property TopMargin As Single
        Public Property VisualStyle As GridEX.VisualStyle

        Public ReadOnly Property AlternatingRowFormatStyle As DataGridViewCellStyle
            Get
                Return AlternatingRowsDefaultCellStyle
            End Get
        End Property
    End Class

End Namespace
