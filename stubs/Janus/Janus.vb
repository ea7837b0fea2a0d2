' Stand-in for the Janus Windows Forms suite (namespaces Janus.Windows.*), which no package registry
' serves. It holds only the types, members and enum values that LandConsolidationProject uses, as thin
' subclasses of the Windows Forms controls or plain classes; designer-only settings are plain properties.

Namespace Janus.Windows.EditControls

    ''' <summary>
    ''' Janus's own ComboStyle also has Combo, an editable box; this stub keeps only DropDownList.
    ''' </summary>
    Public Enum ComboStyle
        DropDownList
    End Enum

    Public Enum ImageHorizontalAlignment
        Far
    End Enum

    Public Enum ImageVerticalAlignment
        Far
    End Enum

End Namespace

Namespace Janus.Windows.GridEX

    Public Class GridEXLayout
        Public Property LayoutString As String
    End Class

    ''' <summary>
    ''' Janus's InheritableBoolean also has Default and False; this stub keeps only True.
    ''' </summary>
    Public Enum InheritableBoolean
        [True]
    End Enum

    Public Enum NumericEditValueType
        SingleFormat
    End Enum

    Public Enum Office2007ColorScheme
        Blue
    End Enum

    Public Enum VisualStyle
        Office2007
    End Enum

End Namespace

Namespace Janus.Windows.UI

    Public Enum Office2007ColorScheme
        [Default]
        Blue
    End Enum

    Public Enum VisualStyle
        Office2007
    End Enum

End Namespace

Namespace Janus.Windows.UI.Dock

    Public Enum PanelVisualStyle
        Office2003
    End Enum

End Namespace

Namespace Janus.Windows.UI.Tab

    Public Enum TabVisualStyle
        Office2003
    End Enum

    Public Class UITabPage
        Inherits TabPage
    End Class

End Namespace

Namespace Janus.Windows.Ribbon

    ''' <summary>The designer sets this scheme by number only.</summary>
    Public Enum Office2007ColorScheme
        [Default]
    End Enum

    Public Class CommandBase
        Public Property Key As String
        Public Property Name As String
        Public Property Text As String
    End Class

    Public Class SuperTipSettings
        Public Property ImageListProvider As Object
    End Class

    Public Class LabelCommand
        Inherits CommandBase
        Public ReadOnly Property SuperTipSettings As New SuperTipSettings
    End Class

    Public Class SuperTipComponent
        Public Property AutoPopDelay As Integer
        Public Property ImageList As ImageList
    End Class

    Public Class OfficeFormAdorner
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Form As Form
        Public Property Office2007ColorScheme As Office2007ColorScheme
        Public Property Office2007CustomColor As Color

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RibbonStatusBar
        Inherits StatusStrip

        Public Property ImageSize As Size
        Public ReadOnly Property LeftPanelCommands As New List(Of CommandBase)
        Public Property Office2007ColorScheme As Office2007ColorScheme
        Public Property Office2007CustomColor As Color
        Public Property ShowToolTips As Boolean
        Public ReadOnly Property SuperTipComponent As New SuperTipComponent
        Public Property UseCompatibleTextRendering As Boolean
    End Class

End Namespace
