' Stand-in for what Revit hands an external command (Autodesk.Revit.UI and .Attributes). Revit is
' a CAD host that can't be had here; a host program makes these around a stand-in document.
Namespace Autodesk.Revit.UI
    Public Interface IExternalCommand
        Function Execute(commandData As ExternalCommandData, ByRef message As String, elements As DB.ElementSet) As Result
    End Interface

    Public Class ExternalCommandData
        Public ReadOnly Property Application As UIApplication

        Public Sub New(application As UIApplication)
            Me.Application = application
        End Sub
    End Class

    Public Class UIApplication
        Public ReadOnly Property Application As ApplicationServices.Application
        Public ReadOnly Property ActiveUIDocument As UIDocument

        Public Sub New(application As ApplicationServices.Application, activeUIDocument As UIDocument)
            Me.Application = application
            Me.ActiveUIDocument = activeUIDocument
        End Sub
    End Class

    Public Class UIDocument
        Public ReadOnly Property Document As DB.Document

        Public Sub New(document As DB.Document)
            Me.Document = document
        End Sub
    End Class
End Namespace

Namespace Autodesk.Revit.Attributes
    Public Enum TransactionMode
        Automatic
        Manual
        [ReadOnly]
    End Enum

    Public Enum RegenerationOption
        Automatic
        Manual
    End Enum

    Public Enum JournalingMode
        UsingCommandData
        NoCommandData
    End Enum

    <AttributeUsage(AttributeTargets.Class)>
    Public Class TransactionAttribute
        Inherits Attribute
        ''' <summary>
        ''' The mode is dropped, as are the arguments of the other two attributes here; Revit's
        ''' attributes keep theirs, and Revit reads them when it runs the command.
        ''' </summary>
        Public Sub New(mode As TransactionMode)
        End Sub
    End Class

    <AttributeUsage(AttributeTargets.Class)>
    Public Class RegenerationAttribute
        Inherits Attribute
        Public Sub New([option] As RegenerationOption)
        End Sub
    End Class

    <AttributeUsage(AttributeTargets.Class)>
    Public Class JournalingAttribute
        Inherits Attribute
        Public Sub New(mode As JournalingMode)
        End Sub
    End Class
End Namespace
