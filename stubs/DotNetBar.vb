' Stand-in for the DevComponents DotNetBar tab and tooltip controls, a commercial control library
' that no registry serves. Built on the WinForms TabControl: one tab for each item of Tabs, in that
' order, titled with the item's Text; choosing a tab shows that item's AttachedControl panel.
' Settings that only change looks are simply held. LicenseKey is held and nothing checks it.
Imports System.ComponentModel

Namespace DevComponents.DotNetBar

    Public Enum eTabItemColor
        [Default]
        Apple
        Blue
        Magenta
        Orange
        Silver
        Teal
    End Enum

    Public Enum eSuperTabStyle
        [Default]
        VisualStudio2008Document
    End Enum

    Public Enum eTooltipColor
        [Default]
        Office2003
    End Enum

    Public Class BaseItem
        Public Overridable Property Text As String
        Public Property Name As String
        Public Property GlobalItem As Boolean
        Public Property AutoCollapseOnClick As Boolean
        Public ReadOnly Property SubItems As New SubItemsCollection(Nothing)
    End Class

    ''' <summary>Items of a tab strip or box; items added to a tab control's Tabs become its tabs.</summary>
    Public Class SubItemsCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseItem)

        Private ReadOnly owner As SuperTabControl

        Friend Sub New(ByVal owner As SuperTabControl)
            Me.owner = owner
        End Sub

        Public Sub AddRange(ByVal items As BaseItem())
            For Each item As BaseItem In items
                Add(item)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BaseItem)
            MyBase.InsertItem(index, item)
            Dim tab As SuperTabItem = TryCast(item, SuperTabItem)
            If owner IsNot Nothing AndAlso tab IsNot Nothing Then owner.TabPages.Insert(index, tab.Page)
        End Sub
    End Class

    Public Class SuperTabItem
        Inherits BaseItem

        Friend ReadOnly Page As New TabPage()
        Private attached As Control

        Public Property CloseButtonVisible As Boolean
        Public Property PredefinedColor As eTabItemColor

        Public Overrides Property Text As String
            Get
                Return Page.Text
            End Get
            Set(ByVal value As String)
                Page.Text = value
            End Set
        End Property

        Public Property AttachedControl As Control
            Get
                Return attached
            End Get
            Set(ByVal value As Control)
                attached = value
                Page.Controls.Add(value)
            End Set
        End Property
    End Class

    Public Class SuperTabControlPanel
        Inherits Panel

        Public Property TabItem As SuperTabItem
    End Class

    Public Class SuperTabControlBox
        Inherits BaseItem

        Public ReadOnly Property CloseBox As New BaseItem()
        Public ReadOnly Property MenuBox As New BaseItem()
    End Class

    Public Class SuperTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private initialTab As Integer

        Public Sub New()
            Tabs = New SubItemsCollection(Me)
        End Sub

        Public ReadOnly Property Tabs As SubItemsCollection
        Public ReadOnly Property ControlBox As New SuperTabControlBox()
        Public Property CloseButtonOnTabsVisible As Boolean
        Public Property ReorderTabsEnabled As Boolean
        Public Property SelectedTabFont As Font
        Public Property TabFont As Font
        Public Property TabStyle As eSuperTabStyle
        Public Property TabVerticalSpacing As Integer

        Public Property SelectedTabIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(ByVal value As Integer)
                initialTab = value
                If value < TabCount Then SelectedIndex = value
            End Set
        End Property

        ' Panels reach their tab page through their item's AttachedControl, not as children here.
        Protected Overrides Function CreateControlsInstance() As Control.ControlCollection
            Return New PanelCollection(Me)
        End Function

        Public Class PanelCollection
            Inherits TabControl.ControlCollection

            Public Sub New(ByVal owner As TabControl)
                MyBase.New(owner)
            End Sub

            Public Overrides Sub Add(ByVal value As Control)
                If TypeOf value Is TabPage Then MyBase.Add(value)
            End Sub
        End Class

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            ShowSelectedPanel()
            MyBase.OnSelectedIndexChanged(e)
        End Sub

        Private Sub ShowSelectedPanel()
            For Each item As BaseItem In Tabs
                Dim tab As SuperTabItem = TryCast(item, SuperTabItem)
                If tab IsNot Nothing AndAlso tab.AttachedControl IsNot Nothing Then
                    tab.AttachedControl.Visible = tab.Page Is SelectedTab
                End If
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If initialTab < TabCount Then SelectedIndex = initialTab
            ShowSelectedPanel()
        End Sub
    End Class

    Public Class SuperTooltipInfo
        ''' <summary>
        ''' Every argument is dropped here, so no header, body, footer, image or color is kept,
        ''' unlike DotNetBar, where a SuperTooltipInfo keeps the header, body and footer texts it is
        ''' given.
        ''' </summary>
        Public Sub New(ByVal headerText As String, ByVal footerText As String, ByVal bodyText As String, ByVal bodyImage As Image, ByVal footerImage As Image, ByVal color As eTooltipColor)
        End Sub
    End Class

    Public Class SuperTooltip
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property DefaultTooltipSettings As SuperTooltipInfo
        Public Property LicenseKey As String
    End Class

End Namespace
