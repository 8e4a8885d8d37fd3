' Stand-ins for ComponentOne's C1.Win.C1Command (docking tabs, commands), C1.Win.C1Input (text box),
' C1.Win.C1SplitContainer and C1.Win.C1SuperTooltip, built on plain Windows Forms.
' Only the types and members that SMSengine_cliente uses.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace C1.Win.C1Command

    Public Enum VisualStyle
        Custom
        Office2007Blue
        Office2010Blue
    End Enum

    Public Enum TabStyleEnum
        [Default]
        Office2007
    End Enum

    Public Class C1DockingTab
        Inherits TabControl
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Property SelectedTabBold As Boolean
        Public Property TabStyle As TabStyleEnum
        Public Property TabsSpacing As Integer
        Public Property VisualStyle As VisualStyle
        Public Property VisualStyleBase As VisualStyle
    End Class

    Public Class C1DockingTabPage
        Inherits TabPage
        Public Property Image As Image
        ''' <summary>
        ''' TabVisible only stores the value in this stub, so setting it to False leaves the page's
        ''' tab shown, unlike C1DockingTab, which hides that tab.
        ''' </summary>
        Public Property TabVisible As Boolean = True
    End Class

    Public Class C1Command
        Inherits Component
        Public Property Name As String
        Public Property Text As String
    End Class

    Public Class C1CommandHolder
        Inherits Component
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public ReadOnly Property Commands As New Collection(Of C1Command)
        Public Property Owner As Form
    End Class

End Namespace

Namespace C1.Win.C1Input

    Public Enum VisualStyle
        Custom
        Office2010Blue
    End Enum

    ''' <summary>A text box whose Value is its text.</summary>
    Public Class C1TextBox
        Inherits TextBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Property BorderColor As Color
        Public Property VisualStyle As VisualStyle
        Public Property VisualStyleBaseStyle As VisualStyle

        ''' <summary>
        ''' Value always reads back the text as a String in this stub, whatever was set, unlike
        ''' C1TextBox, which gives a value of its DataType.
        ''' </summary>
        Public Property Value As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing, String.Empty, value.ToString())
            End Set
        End Property
    End Class

End Namespace

Namespace C1.Win.C1SplitContainer

    Public Enum PanelDockStyle
        Left
        Top
        Right
        Bottom
    End Enum

    Public Enum ToolTipGradient
        None
        Office2007
    End Enum

    ''' <summary>One panel of a split container; the first docks to its side, the last fills the rest.</summary>
    Public Class C1SplitterPanel
        Inherits Panel
        Private _dock As PanelDockStyle

        ''' <summary>
        ''' SizeRatio is only stored here, and the panel's size does not follow it as it does in
        ''' C1SplitContainer.
        ''' </summary>
        Public Property SizeRatio As Double

        Public Shadows Property Dock As PanelDockStyle
            Get
                Return _dock
            End Get
            Set(value As PanelDockStyle)
                _dock = value
                MyBase.Dock = CType([Enum].Parse(GetType(DockStyle), value.ToString()), DockStyle)
            End Set
        End Property

        <Browsable(True)>
        Public Overrides Property Text As String
    End Class

    Public Class C1SplitContainer
        Inherits Panel
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Property CollapsingAreaColor As Color
        Public Property CollapsingCueColor As Color
        Public Property FixedLineColor As Color
        Public Property SplitterColor As Color
        Public Property ToolTipGradient As ToolTipGradient
        Public Property UseParentVisualStyle As Boolean
        Public ReadOnly Property Panels As New PanelCollection(Me)

        Public Class PanelCollection
            Inherits Collection(Of C1SplitterPanel)
            Private ReadOnly owner As C1SplitContainer

            Friend Sub New(owner As C1SplitContainer)
                Me.owner = owner
            End Sub

            Protected Overrides Sub InsertItem(index As Integer, item As C1SplitterPanel)
                MyBase.InsertItem(index, item)
                owner.Controls.Add(item)
                If index > 0 Then
                    CType(item, Panel).Dock = DockStyle.Fill
                    item.BringToFront()
                End If
            End Sub
        End Class
    End Class

End Namespace

Namespace C1.Win.C1SuperTooltip

    Public Enum BackgroundGradient
        None
        Yellow
    End Enum

    Public Class C1SuperTooltip
        Inherits Component
        Private ReadOnly tips As New ToolTip()

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property BackgroundGradient As BackgroundGradient
        Public Property Font As Font

        Public Property IsBalloon As Boolean
            Get
                Return tips.IsBalloon
            End Get
            Set(value As Boolean)
                tips.IsBalloon = value
            End Set
        End Property

        Public Sub SetToolTip(control As Control, text As String)
            tips.SetToolTip(control, text)
        End Sub
    End Class

End Namespace
