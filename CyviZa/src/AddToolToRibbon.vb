#Region "Usings"
' .NET
Imports System.Windows.Media.Imaging
Imports System.IO

' Revit API
Imports Autodesk.Revit.UI
Imports Autodesk.Revit.DB
Imports Autodesk.Revit.Attributes
Imports WeldaRo

#End Region

''' <summary>Class with properties to create a ribbon panel
''' for Ixlavio specific UI and ribbon buttons.
''' No transaction and external command mode to make it modeless
''' so we can press multiple buttons on the ribbon at the same time.
''' It does not matter if we add or remove the ribbon buttons in
''' manual or automatic transaction mode 
''' as we are not using UIDocument.</summary>
<Autodesk.Revit.Attributes.TransactionAttribute(Autodesk.Revit.Attributes.TransactionMode.Automatic),
Autodesk.Revit.Attributes.RegenerationAttribute(Autodesk.Revit.Attributes.RegenerationOption.Automatic),
Autodesk.Revit.Attributes.JournalingAttribute(Autodesk.Revit.Attributes.JournalingMode.NoCommandData)>
Public Class AddToolToRibbon
    Implements Autodesk.Revit.UI.IExternalApplication

#Region "Constants and strings"

    ''' <summary>
    ''' Names used repeatedly for ribbon panel and 
    ''' its button management
    ''' </summary>
    ''' <remarks>Schöck Plug-In Ribbon- and Panel Name</remarks>
    Private Const RIBBON_NAME As String = "Schöck Elnolor"
    Private Const PANEL_NAME As String = "Schöck Elnolor Plug-In"
#End Region

#Region "Startup and shutdown"

    ''' <summary>
    ''' Close the application when revit is closed.
    ''' But relase all resources first...
    ''' </summary>
    ''' <param name="application"></param>
    ''' <returns></returns>
    Public Function OnShutdown(ByVal application As UIControlledApplication) As Result Implements IExternalApplication.OnShutdown
        'Dispose/release all resources here
        Return Result.Succeeded
    End Function

    ''' <summary>
    ''' Load your stuff here like buttons and your WPF windows
    ''' </summary>
    ''' <param name="app"></param>
    ''' <returns></returns>
    Public Function OnStartup(ByVal app As UIControlledApplication) As Result Implements IExternalApplication.OnStartup
        'Load buttons to the ribbon
        Try
            AddButtons(app)
            Return Result.Succeeded
        Catch ex As Exception
            Return Result.Failed
        End Try
    End Function
#End Region

    ''' <summary>
    ''' Add the buttons
    ''' </summary>
    ''' <param name="app">uiapplication controlled application</param>
    ''' <remarks>Several individual buttons can be added to the ribbon</remarks>
    Public Sub AddButtons(ByVal app As UIControlledApplication)
        'Create a ribbon panel first
        Dim ribbonpanel As RibbonPanel =
            IxlavioRibbonManager.CreatePanel(app, RIBBON_NAME, PANEL_NAME)
        If Not (ribbonpanel Is Nothing) Then
            'Create the new command as a push buttondata
            Dim sLabel As String = ""
            Dim assPath As String = GetFullPath("CyviZa.dll")
            Dim pushButtonData As PushButtonData = Nothing
            'Try to add a push button data with an image and only its label name given
            Dim strError As String = "Addin '{0}' not added!"
            Try
                Dim className As String = "CyviZa.LOD450"

                Dim commandName As String = "pbLOD450"
                sLabel = "LOD 400"
                Dim bubbleText As String = "Add Elnolors of LOD 400"
                Dim imageSource As BitmapImage = CreateImageSource(My.Resources.LOD450)

                pushButtonData = WeldaRo.IxlavioRibbonManager.AddCommandToRibbon(commandName, sLabel, assPath, className, bubbleText, imageSource, ribbonpanel)

                ribbonpanel.AddItem(pushButtonData)

            Catch ex As Exception
                TaskDialog.Show("Error: ", String.Format(strError, sLabel) & ex.Message)
            End Try

        End If
    End Sub

#Region "Image management"

    Private Shared Function GetImageSource(ByVal sName As String) As BitmapImage

        Dim imageUri As Uri

        'Create image and return an imagesource to it
        GetImageSource = Nothing
        Try

            If sName <> "" Then
                imageUri = New Uri(GetFullPath(sName))
                GetImageSource = New BitmapImage(imageUri)

            End If
        Catch ex As Exception
        End Try

    End Function

    Private Shared Function GetFullPath(ByVal sFileName As String) As String
        'Look for image file in same path as this program
        GetFullPath = IO.Path.Combine(IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly.Location), sFileName)
    End Function ' GetFullPath

    ''' <summary>
    ''' Create the image source for the ribbon image
    ''' from the bitmap given
    ''' </summary>
    ''' <param name="bmp"></param>
    ''' <returns></returns>
    Private Function CreateImageSource(bmp As Drawing.Bitmap) As System.Windows.Media.ImageSource
        Return ToWpfBitmap(bmp)
    End Function

    ''' <summary>
    ''' Convert a GDI bitmap into a WPF  bitmap source
    ''' </summary>
    ''' <param name="bmp"></param>
    ''' <returns></returns>
    Private Function ToWpfBitmap(bmp As Drawing.Bitmap) As System.Windows.Media.Imaging.BitmapImage

        Dim bitmapImage As System.Windows.Media.Imaging.BitmapImage = Nothing

        'write the new image to a stream
        Using stream As New MemoryStream()
            bmp.Save(stream, System.Drawing.Imaging.ImageFormat.Bmp)

            stream.Seek(0, SeekOrigin.Begin)

            ''Create the new bitmap image
            bitmapImage = New System.Windows.Media.Imaging.BitmapImage()
            bitmapImage.BeginInit()
            bitmapImage.CacheOption = BitmapCacheOption.OnLoad
            bitmapImage.StreamSource = stream
            bitmapImage.EndInit()
            bitmapImage.Freeze()
            stream.Close()
        End Using

        Return bitmapImage
    End Function

#End Region

End Class
