' Stand-in for Revit's UI API (Autodesk.Revit.UI, RevitAPIUI.dll). Revit is a CAD host that
' can't be had here; this ribbon only keeps what is added to it, so a caller can list its tabs,
' panels and buttons. No WPF type is used, so it loads under Mono.
Namespace Autodesk.Revit.UI

    Public Enum Result
        Failed = -1
        Succeeded = 0
        Cancelled = 1
    End Enum

    Public Interface IExternalApplication
        Function OnStartup(application As UIControlledApplication) As Result
        Function OnShutdown(application As UIControlledApplication) As Result
    End Interface

    Public Class UIControlledApplication
        ''' <summary>The ribbon: each tab's name with its panels, in the order they were made.</summary>
        Public ReadOnly Property Tabs As New Dictionary(Of String, List(Of RibbonPanel))

        Public Sub CreateRibbonTab(tabName As String)
            Tabs.Add(tabName, New List(Of RibbonPanel))
        End Sub

        Public Function CreateRibbonPanel(tabName As String, panelName As String) As RibbonPanel
            Dim panel As New RibbonPanel(panelName)
            GetRibbonPanels(tabName).Add(panel)
            Return panel
        End Function

        Public Function GetRibbonPanels(tabName As String) As List(Of RibbonPanel)
            If Not Tabs.ContainsKey(tabName) Then Throw New ArgumentException("No tab named " & tabName & ".")
            Return Tabs(tabName)
        End Function
    End Class

    Public Class RibbonPanel
        Public ReadOnly Property Name As String
        Public ReadOnly Property Items As New List(Of RibbonItem)

        Friend Sub New(name As String)
            Me.Name = name
        End Sub

        Public Function AddItem(itemData As RibbonItemData) As RibbonItem
            Dim item As RibbonItem
            If TypeOf itemData Is PulldownButtonData Then
                item = New PulldownButton(itemData)
            Else
                item = New PushButton(itemData)
            End If
            Items.Add(item)
            Return item
        End Function

        Public Sub AddSeparator()
            Items.Add(New RibbonItem(Nothing))
        End Sub
    End Class

    Public Class RibbonItemData
        Public Property Name As String
        Public Property Text As String
        Public Property ToolTip As String

        Public Sub New(name As String, text As String)
            Me.Name = name
            Me.Text = text
        End Sub
    End Class

    Public Class PushButtonData
        Inherits RibbonItemData
        Public Property AssemblyName As String
        Public Property ClassName As String
        ''' <summary>An image; Revit takes a WPF ImageSource, which this stand-in does not load.</summary>
        Public Property LargeImage As Object

        Public Sub New(name As String, text As String, assemblyName As String, className As String)
            MyBase.New(name, text)
            Me.AssemblyName = assemblyName
            Me.ClassName = className
        End Sub
    End Class

    Public Class PulldownButtonData
        Inherits RibbonItemData

        Public Sub New(name As String, text As String)
            MyBase.New(name, text)
        End Sub
    End Class

    ''' <summary>An item on a panel; one without data is a separator.</summary>
    Public Class RibbonItem
        Public ReadOnly Property Data As RibbonItemData

        Friend Sub New(data As RibbonItemData)
            Me.Data = data
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return If(Data Is Nothing, "|", Data.Name)
            End Get
        End Property
    End Class

    Public Class PushButton
        Inherits RibbonItem

        Friend Sub New(data As RibbonItemData)
            MyBase.New(data)
        End Sub
    End Class

    Public Class PulldownButton
        Inherits RibbonItem
        Public ReadOnly Property Items As New List(Of PushButton)

        Friend Sub New(data As RibbonItemData)
            MyBase.New(data)
        End Sub

        Public Function AddPushButton(buttonData As PushButtonData) As PushButton
            Dim button As New PushButton(buttonData)
            Items.Add(button)
            Return button
        End Function
    End Class

    Public Class TaskDialog
        ''' <summary>Revit shows a message box; the stand-in writes the message to the console.</summary>
        Public Shared Sub Show(title As String, mainInstruction As String)
            Console.WriteLine("[{0}] {1}", title, mainInstruction)
        End Sub
    End Class

End Namespace
