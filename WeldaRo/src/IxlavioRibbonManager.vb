' Builds Revit ribbon UI through shared helpers. CreatePanel finds or creates a named tab and
' panel. The other helpers either build push-button and pull-down data objects or add items to an
' existing panel or pull-down. The data-building helpers return Nothing when given no panel, and
' they do not attach the data they build to that panel.
Imports System.Windows.Media.Imaging
Imports Autodesk.Revit.UI
Imports System.Windows.Media

Public Class IxlavioRibbonManager
   Public Shared Function CreatePanel(revApp As UIControlledApplication, RibbonName As String, PanelName As String) As RibbonPanel
      Dim FinalPanel As RibbonPanel = Nothing
      Dim lstRibbonPanels As List(Of RibbonPanel) = Nothing

      Try

         ' If this lookup fails, the exception is only written to the console and lstRibbonPanels
         ' stays Nothing, which the next block takes to mean the tab is missing.
         lstRibbonPanels = revApp.GetRibbonPanels(RibbonName)

      Catch ex As Exception
         Console.WriteLine(ex.Message)
      End Try

      Try
         If lstRibbonPanels Is Nothing Then
            'the tab doesnt exist

            revApp.CreateRibbonTab(RibbonName)
            'create an empty list, so we can check the panels already added

            lstRibbonPanels = New List(Of RibbonPanel)
         End If

         Dim PanelExist As Boolean = False
         ' The first panel whose Name equals PanelName is reused, so a repeated call with the same
         ' names returns the existing panel instead of creating a second one.
         For Each pnl As RibbonPanel In lstRibbonPanels
            If pnl.Name = PanelName Then
               'we found the panels
               FinalPanel = pnl
               PanelExist = True
               Exit For
            End If
         Next

         If PanelExist = False Then
            FinalPanel = revApp.CreateRibbonPanel(RibbonName, PanelName)
         End If

      Catch ex As Exception
         Throw
      End Try


      Return FinalPanel
   End Function

   Public Shared Function AddCommandToRibbon(ButtonName As String, ButtonText As String, AssemblyDll As String, AssamblyAndClassName As String, ToolTipText As String, ImageSource As BitmapImage, pnl As RibbonPanel) As PushButtonData
      Dim bd As PushButtonData = Nothing
      ' With no panel, no data is built and Nothing is returned; otherwise pnl is not used by this
      ' method.
      If pnl IsNot Nothing Then
         Try

            bd = New PushButtonData(ButtonName, ButtonText, AssemblyDll, AssamblyAndClassName)


            ' Only the large image is set, and a Nothing image leaves the button without one.
            If ImageSource IsNot Nothing Then
               bd.LargeImage = ImageSource
            End If
            bd.ToolTip = ToolTipText

         Catch ex As Exception
            Throw ex
         End Try
      End If

      Return bd
   End Function

   Public Shared Function AddPullDownToRibbon(PulldownName As String, PulldownText As String, ToolTipText As String, pnl As RibbonPanel) As PulldownButtonData
      Dim pb As PulldownButtonData = Nothing
      If pnl IsNot Nothing Then
         Try

            pb = New PulldownButtonData(PulldownName, PulldownText)
            pb.ToolTip = ToolTipText

         Catch ex As Exception
            Throw ex
         End Try
      End If

      Return pb
   End Function
   Public Shared Sub AddButtonToPullDown(PullDown As PulldownButton, ButtonData As PushButtonData)
      ' A Nothing pull-down makes this a silent no-op.
      If PullDown IsNot Nothing Then
         Try

            PullDown.AddPushButton(ButtonData)
         Catch ex As Exception
            Throw ex
         End Try
      End If
   End Sub

   Public Shared Sub AddSeparatorToRibbon(pnl As RibbonPanel)
      If pnl IsNot Nothing Then
         Try

            pnl.AddSeparator()
         Catch ex As Exception
            Throw ex
         End Try
      End If
   End Sub

End Class
