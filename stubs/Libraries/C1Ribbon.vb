' Stand-in for ComponentOne's C1.Win.C1Ribbon (the ribbon and status bar), built on plain Windows Forms.
' Only the types and members that SMSengine_cliente uses.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace C1.Win.C1Ribbon

    ''' <summary>
    ''' Items, groups and tabs each own a Windows Forms control, and inserting into a group's Items,
    ''' a tab's Groups or the status bar's LeftPaneItems puts that control on screen at once. The
    ''' ribbon rebuilds its TabControl from the tabs of visible contextual tab groups whenever a
    ''' group joins it, is shown or hidden, or gets a new tab. Picking a page raises Select on the
    ''' tab at that index in the shown list.
    ''' </summary>
    Public Enum VisualStyle
        Custom
        Office2007Blue
        Office2010Blue
        Windows7
    End Enum

    Public Enum ContextualTabColor
        None
        Red
        Green
        Aqua
    End Enum

    Public Class ToolTipSettings
        ''' <summary>
        ''' Stored only; the shared ToolTip never reads it, so tips are never balloons, unlike
        ''' C1Ribbon.
        ''' </summary>
        Public Property IsBalloon As Boolean
    End Class

    ''' <summary>Base of every ribbon item: a component that owns the Windows Forms control that shows it.</summary>
    Public MustInherit Class RibbonItem
        Inherits Component
        Private _toolTip As String
        Private _smallImage As Image
        Private _largeImage As Image
        Private Shared ReadOnly tips As New ToolTip()

        Public Property Name As String
        Friend MustOverride ReadOnly Property View As Control

        Public Overridable Property Text As String
            Get
                Return View.Text
            End Get
            Set(value As String)
                View.Text = value
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return View.Enabled
            End Get
            Set(value As Boolean)
                View.Enabled = value
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(value As String)
                _toolTip = value
                tips.SetToolTip(View, value)
            End Set
        End Property

        Public Property SmallImage As Image
            Get
                Return _smallImage
            End Get
            Set(value As Image)
                _smallImage = value
                ShowImage()
            End Set
        End Property

        Public Property LargeImage As Image
            Get
                Return _largeImage
            End Get
            Set(value As Image)
                _largeImage = value
                ShowImage()
            End Set
        End Property

        Protected Overridable Sub ShowImage()
        End Sub

        Friend Shared Sub AddView(host As Control, index As Integer, item As RibbonItem)
            host.Controls.Add(item.View)
            host.Controls.SetChildIndex(item.View, index)
        End Sub
    End Class

    ''' <summary>An item with a caption to the left of its input control.</summary>
    Public MustInherit Class RibbonLabeledItem
        Inherits RibbonItem
        Protected ReadOnly panel As New FlowLayoutPanel With {.AutoSize = True, .WrapContents = False, .Margin = New Padding(1)}
        Private ReadOnly caption As New Label With {.AutoSize = True, .Anchor = AnchorStyles.Left, .TextAlign = ContentAlignment.MiddleLeft}
        Private _gap As Integer

        Protected Sub New(input As Control)
            input.Width = 100
            panel.Controls.Add(caption)
            panel.Controls.Add(input)
            caption.Visible = False
        End Sub

        Friend Overrides ReadOnly Property View As Control
            Get
                Return panel
            End Get
        End Property

        Protected ReadOnly Property Input As Control
            Get
                Return panel.Controls(1)
            End Get
        End Property

        Public Property Label As String
            Get
                Return caption.Text
            End Get
            Set(value As String)
                caption.Text = value
                caption.Visible = Not String.IsNullOrEmpty(value)
            End Set
        End Property

        Public Property TextAreaWidth As Integer
            Get
                Return Input.Width
            End Get
            Set(value As Integer)
                Input.Width = value
            End Set
        End Property

        Public Property GapBeforeTextArea As Integer
            Get
                Return _gap
            End Get
            Set(value As Integer)
                _gap = value
                Input.Margin = New Padding(value, Input.Margin.Top, Input.Margin.Right, Input.Margin.Bottom)
            End Set
        End Property

        Protected Overrides Sub ShowImage()
            caption.Image = If(SmallImage, LargeImage)
            If caption.Image IsNot Nothing Then caption.ImageAlign = ContentAlignment.MiddleLeft
        End Sub
    End Class

    Public Class RibbonButton
        Inherits RibbonItem
        Private ReadOnly button As New Button With {.AutoSize = True, .FlatStyle = FlatStyle.Flat, .TextImageRelation = TextImageRelation.ImageAboveText}
        Public Event Click As EventHandler

        Public Sub New()
            button.FlatAppearance.BorderSize = 0
            AddHandler button.Click, Sub(s, e) RaiseEvent Click(Me, e)
        End Sub

        Friend Overrides ReadOnly Property View As Control
            Get
                Return button
            End Get
        End Property

        Protected Overrides Sub ShowImage()
            button.Image = If(LargeImage, SmallImage)
        End Sub
    End Class

    Public Class RibbonTextBox
        Inherits RibbonLabeledItem
        Public Sub New()
            MyBase.New(New TextBox())
        End Sub

        Public Overrides Property Text As String
            Get
                Return Input.Text
            End Get
            Set(value As String)
                Input.Text = value
            End Set
        End Property
    End Class

    Public Class RibbonNumericBox
        Inherits RibbonLabeledItem
        Public Sub New()
            MyBase.New(New NumericUpDown() With {.Width = 60})
        End Sub

        Private ReadOnly Property Box As NumericUpDown
            Get
                Return CType(Input, NumericUpDown)
            End Get
        End Property

        ''' <summary>As in Windows Forms, a number typed and not yet confirmed is taken.</summary>
        Public Property Value As Decimal
            Get
                Dim typed As Decimal
                If Decimal.TryParse(Box.Text, typed) AndAlso typed <> Box.Value Then Box.Value = Math.Max(Box.Minimum, Math.Min(Box.Maximum, typed))
                Return Box.Value
            End Get
            Set(value As Decimal)
                Box.Value = value
            End Set
        End Property

        Public Property Maximum As Decimal
            Get
                Return Box.Maximum
            End Get
            Set(value As Decimal)
                Box.Maximum = value
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return Box.Text
            End Get
            Set(value As String)
                Box.Text = value
            End Set
        End Property
    End Class

    ''' <summary>A date box: Value is the picked date (today until the user picks another); unticking it leaves no date.</summary>
    Public Class RibbonDatePicker
        Inherits RibbonLabeledItem
        Public Sub New()
            MyBase.New(New DateTimePicker() With {.Format = DateTimePickerFormat.Short, .ShowCheckBox = True, .Checked = True, .Width = 110})
        End Sub

        Private ReadOnly Property Picker As DateTimePicker
            Get
                Return CType(Input, DateTimePicker)
            End Get
        End Property

        Public Property Value As Date
            Get
                Return Picker.Value.Date
            End Get
            Set(value As Date)
                Picker.Value = value
                Picker.Checked = True
            End Set
        End Property

        Public ReadOnly Property ValueIsNull As Boolean
            Get
                Return Not Picker.Checked
            End Get
        End Property
    End Class

    Public Class RibbonCheckBox
        Inherits RibbonItem
        Private ReadOnly box As New CheckBox With {.AutoSize = True}
        Public Event CheckedChanged As EventHandler

        Public Sub New()
            AddHandler box.CheckedChanged, Sub(s, e) RaiseEvent CheckedChanged(Me, e)
        End Sub

        Friend Overrides ReadOnly Property View As Control
            Get
                Return box
            End Get
        End Property

        Public Property Checked As Boolean
            Get
                Return box.Checked
            End Get
            Set(value As Boolean)
                box.Checked = value
            End Set
        End Property
    End Class

    Public Class RibbonComboBox
        Inherits RibbonLabeledItem
        Public Sub New()
            MyBase.New(New ComboBox())
        End Sub
    End Class

    Public Class RibbonLabel
        Inherits RibbonItem
        Private ReadOnly caption As New Label With {.AutoSize = True, .Margin = New Padding(3, 4, 3, 2)}

        Friend Overrides ReadOnly Property View As Control
            Get
                Return caption
            End Get
        End Property

        Protected Overrides Sub ShowImage()
            caption.Image = If(SmallImage, LargeImage)
            caption.ImageAlign = ContentAlignment.MiddleLeft
            caption.Padding = New Padding(If(caption.Image Is Nothing, 0, caption.Image.Width + 2), 0, 0, 0)
        End Sub
    End Class

    Public Class RibbonSeparator
        Inherits RibbonItem
        Private ReadOnly line As New Label With {.Width = 2, .Height = 16, .BorderStyle = BorderStyle.Fixed3D}

        Friend Overrides ReadOnly Property View As Control
            Get
                Return line
            End Get
        End Property
    End Class

    ''' <summary>A list that shows each item as it is added.</summary>
    Public Class RibbonCollection(Of T)
        Inherits Collection(Of T)
        Private ReadOnly added As Action(Of Integer, T)

        Friend Sub New(added As Action(Of Integer, T))
            Me.added = added
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            ' Only insertion is handled: removing or replacing an item leaves its control on
            ' screen, unlike C1Ribbon.
            added(index, item)
        End Sub
    End Class

    ''' <summary>A titled box of items inside a ribbon tab.</summary>
    Public Class RibbonGroup
        Inherits Component
        Friend ReadOnly Box As New GroupBox With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .Dock = DockStyle.Left}
        Private ReadOnly flow As New FlowLayoutPanel With {.AutoSize = True, .FlowDirection = FlowDirection.TopDown, .Dock = DockStyle.Fill, .MaximumSize = New Size(0, 100)}

        Public Sub New()
            Box.Controls.Add(flow)
            Items = New RibbonCollection(Of RibbonItem)(Sub(index, item) RibbonItem.AddView(flow, index, item))
        End Sub

        Public Property Name As String
        Public ReadOnly Property Items As RibbonCollection(Of RibbonItem)

        Public Property Text As String
            Get
                Return Box.Text
            End Get
            Set(value As String)
                Box.Text = value
            End Set
        End Property
    End Class

    ''' <summary>A ribbon tab: a page of groups. Picking it in the ribbon raises Select.</summary>
    Public Class RibbonTab
        Inherits Component
        Friend ReadOnly Page As New TabPage With {.Padding = New Padding(2)}
        Public Event [Select] As EventHandler

        Public Sub New()
            Groups = New RibbonCollection(Of RibbonGroup)(Sub(index, group)
                                                             Page.Controls.Add(group.Box)
                                                             group.Box.BringToFront()
                                                         End Sub)
        End Sub

        Public Property Name As String
        Public ReadOnly Property Groups As RibbonCollection(Of RibbonGroup)
        Public Property Image As Image

        Public Property Text As String
            Get
                Return Page.Text
            End Get
            Set(value As String)
                Page.Text = value
            End Set
        End Property

        Friend Sub OnSelect()
            RaiseEvent [Select](Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class RibbonContextualTabGroup
        Inherits Component
        Private _visible As Boolean = True
        Friend Owner As C1Ribbon

        Public Sub New()
            Tabs = New RibbonCollection(Of RibbonTab)(Sub(index, tab) If Owner IsNot Nothing Then Owner.ShowTabs())
        End Sub

        Public Property Name As String
        Public Property Text As String
        ''' <summary>
        ''' Text and Color are stored only, so no caption or color band is drawn over these tabs,
        ''' unlike C1Ribbon, which marks a contextual group with both.
        ''' </summary>
        Public Property Color As ContextualTabColor
        Public ReadOnly Property Tabs As RibbonCollection(Of RibbonTab)

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Owner IsNot Nothing Then Owner.ShowTabs()
            End Set
        End Property
    End Class

    Public Class RibbonApplicationMenu
        Inherits Component
        Public Property Name As String
        Public Property LargeImage As Image
    End Class

    Public Class RibbonConfigToolBar
        Inherits Component
        Public Property Name As String
    End Class

    Public Class RibbonQat
        Inherits Component
        Public Property Name As String
    End Class

    ''' <summary>The ribbon: one tab strip with the tabs of its visible contextual tab groups.</summary>
    Public Class C1Ribbon
        Inherits Control
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private ReadOnly strip As New TabControl With {.Dock = DockStyle.Fill}
        Private ReadOnly shown As New List(Of RibbonTab)

        Public Sub New()
            Dock = DockStyle.Top
            Height = 153
            Controls.Add(strip)
            ContextualTabGroups = New RibbonCollection(Of RibbonContextualTabGroup)(Sub(index, group)
                                                                                       group.Owner = Me
                                                                                       ShowTabs()
                                                                                   End Sub)
            AddHandler strip.SelectedIndexChanged, Sub(s, e) If strip.SelectedIndex >= 0 Then shown(strip.SelectedIndex).OnSelect()
        End Sub

        Public ReadOnly Property ContextualTabGroups As RibbonCollection(Of RibbonContextualTabGroup)
        ''' <summary>
        ''' The application menu, configuration toolbar and quick access toolbar holders are stored
        ''' only and nothing of them appears on screen, unlike C1Ribbon.
        ''' </summary>
        Public Property ApplicationMenuHolder As RibbonApplicationMenu
        Public Property ConfigToolBarHolder As RibbonConfigToolBar
        Public Property QatHolder As RibbonQat
        Public ReadOnly Property ToolTipSettings As New ToolTipSettings()
        ''' <summary>
        ''' Stored only; the ribbon keeps the plain Windows Forms look, unlike C1Ribbon, which
        ''' restyles itself by this value.
        ''' </summary>
        Public Property VisualStyle As VisualStyle

        Friend Sub ShowTabs()
            shown.Clear()
            strip.TabPages.Clear()
            For Each group In ContextualTabGroups
                If Not group.Visible Then Continue For
                For Each ribbonTab As RibbonTab In group.Tabs
                    shown.Add(ribbonTab)
                    strip.TabPages.Add(ribbonTab.Page)
                Next
            Next
        End Sub
    End Class

    ''' <summary>The status bar: a strip along the bottom showing its left pane items.</summary>
    Public Class C1StatusBar
        Inherits FlowLayoutPanel
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub


        Public Sub New()
            Dock = DockStyle.Bottom
            Height = 22
            WrapContents = False
            LeftPaneItems = New RibbonCollection(Of RibbonItem)(Sub(index, item) RibbonItem.AddView(Me, index, item))
        End Sub

        Public ReadOnly Property LeftPaneItems As RibbonCollection(Of RibbonItem)
        ''' <summary>
        ''' Stored only, as on the ribbon.
        ''' </summary>
        Public Property VisualStyle As VisualStyle
    End Class

End Namespace
