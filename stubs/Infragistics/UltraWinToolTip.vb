' Stand-in for Infragistics' UltraToolTipManager (Infragistics.Win.UltraWinToolTip), which no
' registry serves here: it shows each control's tip through a WinForms ToolTip.
Imports System.ComponentModel

Namespace Infragistics.Win.UltraWinToolTip
    Public Class UltraToolTipInfo
        Public Property ToolTipText As String
        Public Property ToolTipImage As ToolTipImage
        Public Property ToolTipTitle As String
        Public Property Enabled As DefaultableBoolean

        Public Sub New()
        End Sub

        Public Sub New(toolTipText As String, toolTipImage As ToolTipImage, toolTipTitle As String, enabled As DefaultableBoolean)
            Me.ToolTipText = toolTipText
            Me.ToolTipImage = toolTipImage
            Me.ToolTipTitle = toolTipTitle
            Me.Enabled = enabled
        End Sub
    End Class

    Public Class UltraToolTipManager
        Inherits Component
        Private ReadOnly tip As New ToolTip
        Private ReadOnly infos As New Dictionary(Of Control, UltraToolTipInfo)

        ''' <summary>The control the tip shows on now, or Nothing when it is hidden.</summary>
        Private shownOn As Control
        Public Property ContainingControl As ContainerControl
        Public Property ToolTipTitle As String

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property DisplayStyle As ToolTipDisplayStyle
            Get
                Return If(tip.IsBalloon, ToolTipDisplayStyle.BalloonTip, ToolTipDisplayStyle.Default)
            End Get
            Set(value As ToolTipDisplayStyle)
                tip.IsBalloon = (value = ToolTipDisplayStyle.BalloonTip)
            End Set
        End Property

        Public Sub SetUltraToolTip(control As Control, info As UltraToolTipInfo)
            infos(control) = info
        End Sub

        ''' <summary>Shows the control's tip with this manager's title at a point on the screen.</summary>
        Public Sub ShowToolTip(control As Control, location As Point)
            tip.ToolTipTitle = If(ToolTipTitle, "")
            ' Only the info's text is shown, under the manager's title; Infragistics also shows
            ' the info's own title and image and honours its Enabled setting.
            tip.Show(infos(control).ToolTipText, control, control.PointToClient(location))
            shownOn = control
        End Sub

        Public Sub HideToolTip()
            If shownOn IsNot Nothing Then tip.Hide(shownOn)
            shownOn = Nothing
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
