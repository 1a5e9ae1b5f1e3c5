' Stand-in for Revit's document API (Autodesk.Revit.DB and ApplicationServices, RevitAPI.dll).
' Revit is a CAD host that can't be had here. A document is a file in this stand-in's own plain
' XML format (a real .rfa or .rvt is Revit's binary file): a family document holds its parameters
' (storage type, parameter type, formula) and its types with their values; a project document
' holds the families loaded into it.
Imports System.IO
Imports System.Xml.Linq

Namespace Autodesk.Revit.ApplicationServices
    Public Class Application
        ''' <summary>The documents opened and not closed yet.</summary>
        Public ReadOnly Property Documents As New List(Of DB.Document)

        Public Function OpenDocumentFile(fileName As String) As DB.Document
            Dim doc As New DB.Document(XDocument.Load(fileName).Root) With {.OpenedBy = Me}
            Documents.Add(doc)
            Return doc
        End Function
    End Class
End Namespace

Namespace Autodesk.Revit.DB

    ''' <summary>
    ''' There is no ElementId member, which Revit's StorageType has.
    ''' </summary>
    Public Enum StorageType
        None
        [Integer]
        [Double]
        [String]
    End Enum

    Public Enum ParameterType
        Invalid
        Text
        [Integer]
        Number
        Length
        YesNo
    End Enum

    Public Class Element
        Public Overridable Property Name As String
    End Class

    Public Class ElementSet
        Inherits List(Of Element)
    End Class

    Public Class Document
        Friend ReadOnly Property Elements As New List(Of Element)
        Public ReadOnly Property FamilyManager As FamilyManager
        Friend Property OpenTransaction As Transaction
        Friend Property OpenedBy As ApplicationServices.Application

        ''' <summary>A new, empty project document.</summary>
        Public Sub New()
        End Sub

        Friend Sub New(root As XElement)
            Load(root)
        End Sub

        Public ReadOnly Property IsFamilyDocument As Boolean
            Get
                Return FamilyManager IsNot Nothing
            End Get
        End Property

        Friend Sub Load(root As XElement)
            Elements.Clear()
            If root.Name = "Family" Then
                _FamilyManager = New FamilyManager(Me, root)
            Else
                For Each node As XElement In root.Elements("Family")
                    Elements.Add(New Family(New FamilyManager(Me, node), node.@Name))
                Next
            End If
        End Sub

        Friend Function ToXml() As XElement
            If IsFamilyDocument Then Return FamilyManager.ToXml("Family")
            Return New XElement("Project", Elements.OfType(Of Family)().Select(Function(f) f.ToXml()))
        End Function

        Public Sub SaveAs(fileName As String)
            Dim header As New XComment(" Revit document in the plain XML format of the Revit stand-in (stubs/RevitAPI); a real one is Revit's binary file. ")
            Call New XDocument(header, ToXml()).Save(fileName)
        End Sub

        ''' <summary>Not while a transaction is open; the stand-in saves nothing here.</summary>
        Public Function Close(Optional saveModified As Boolean = True) As Boolean
            If OpenTransaction IsNot Nothing Then Throw New InvalidOperationException("The document can't be closed while a transaction is open.")
            If OpenedBy IsNot Nothing Then OpenedBy.Documents.Remove(Me)
            Return True
        End Function

        ''' <summary>Loads a family file into this project; the family takes the file's name.</summary>
        Public Function LoadFamily(fileName As String, ByRef family As Family) As Boolean
            CheckModifiable()
            Dim name As String = Path.GetFileNameWithoutExtension(fileName)
            family = Nothing
            If Elements.OfType(Of Family)().Any(Function(f) f.Name = name) Then Return False
            family = New Family(New FamilyManager(Me, XDocument.Load(fileName).Root), name)
            Elements.Add(family)
            Return True
        End Function

        Friend Sub CheckModifiable()
            If OpenTransaction Is Nothing Then Throw New InvalidOperationException("The document can only be modified inside a transaction.")
        End Sub
    End Class

    ''' <summary>
    ''' Revit's TransactionStatus also has Pending, Error and Proceed.
    ''' </summary>
    Public Enum TransactionStatus
        Uninitialized
        Started
        RolledBack
        Committed
    End Enum

    Public Class Transaction
        Private ReadOnly doc As Document
        Private snapshot As XElement
        Private status As TransactionStatus

        ''' <summary>
        ''' The name is dropped; Revit keeps it as the transaction's name, which GetName returns and
        ''' the undo list shows.
        ''' </summary>
        Public Sub New(document As Document, name As String)
            doc = document
        End Sub

        Public Sub Start()
            If doc.OpenTransaction IsNot Nothing Then Throw New InvalidOperationException("A transaction is open already.")
            snapshot = doc.ToXml()
            doc.OpenTransaction = Me
            status = TransactionStatus.Started
        End Sub

        ''' <summary>
        ''' This Commit neither checks that the transaction was started nor returns a status;
        ''' Revit's Commit returns a TransactionStatus and throws for a transaction that isn't
        ''' started.
        ''' </summary>
        Public Sub Commit()
            doc.OpenTransaction = Nothing
            status = TransactionStatus.Committed
        End Sub

        Public Sub RollBack()
            doc.Load(snapshot)
            doc.OpenTransaction = Nothing
            status = TransactionStatus.RolledBack
        End Sub

        Public Function GetStatus() As TransactionStatus
            Return status
        End Function
    End Class

    Public Class FilteredElementCollector
        Private ReadOnly found As IEnumerable(Of Element)

        Public Sub New(document As Document)
            found = document.Elements
        End Sub

        Private Sub New(elements As IEnumerable(Of Element))
            found = elements
        End Sub

        Public Function OfClass(type As Type) As FilteredElementCollector
            Return New FilteredElementCollector(found.Where(Function(e) type.IsInstanceOfType(e)))
        End Function

        Public Function ToElements() As IList(Of Element)
            Return found.ToList()
        End Function
    End Class

    ''' <summary>A family loaded into a project, with the parameters and types of its file.</summary>
    Public Class Family
        Inherits Element
        Public ReadOnly Property Contents As FamilyManager

        Friend Sub New(contents As FamilyManager, name As String)
            Me.Contents = contents
            Me.Name = name
        End Sub

        Friend Function ToXml() As XElement
            Dim node As XElement = Contents.ToXml("Family")
            node.SetAttributeValue("Name", Name)
            Return node
        End Function
    End Class

    Public Class Definition
        Public Property Name As String
        Public Property ParameterType As ParameterType
    End Class

    Public Class FamilyParameter
        Public Property Definition As New Definition
        Public Property StorageType As StorageType
        Public Property Formula As String
    End Class

    Public Class FamilyType
        Public Property Name As String
        ''' <summary>Each parameter's value in this type, by parameter name.</summary>
        Public ReadOnly Property Values As New Dictionary(Of String, String)
    End Class

    Public Class FamilyManager
        Private ReadOnly doc As Document
        Public ReadOnly Property Parameters As New List(Of FamilyParameter)
        Public ReadOnly Property Types As New List(Of FamilyType)
        Public Property CurrentType As FamilyType

        Friend Sub New(document As Document, node As XElement)
            doc = document
            For Each p As XElement In node.Elements("Parameter")
                Dim fp As New FamilyParameter With {.StorageType = [Enum].Parse(GetType(StorageType), p.@StorageType), .Formula = p.@Formula}
                fp.Definition.Name = p.@Name
                fp.Definition.ParameterType = [Enum].Parse(GetType(ParameterType), p.@ParameterType)
                Parameters.Add(fp)
            Next
            For Each t As XElement In node.Elements("Type")
                Dim ft As New FamilyType With {.Name = t.@Name}
                For Each v As XElement In t.Elements("Value")
                    ft.Values(v.@Parameter) = v.Value
                Next
                Types.Add(ft)
            Next
            CurrentType = If(Types.Find(Function(t) t.Name = node.@CurrentType), Types.FirstOrDefault())
        End Sub

        Friend Function ToXml(tag As String) As XElement
            Return New XElement(tag, If(CurrentType Is Nothing, Nothing, New XAttribute("CurrentType", CurrentType.Name)),
                Parameters.Select(Function(p) New XElement("Parameter", New XAttribute("Name", p.Definition.Name), New XAttribute("StorageType", p.StorageType),
                                                           New XAttribute("ParameterType", p.Definition.ParameterType), If(p.Formula Is Nothing, Nothing, New XAttribute("Formula", p.Formula)))),
                Types.Select(Function(t) New XElement("Type", New XAttribute("Name", t.Name),
                                                      t.Values.Select(Function(v) New XElement("Value", New XAttribute("Parameter", v.Key), v.Value)))))
        End Function

        Public Function Parameter(name As String) As FamilyParameter
            Return Parameters.Find(Function(p) p.Definition.Name = name)
        End Function

        ''' <summary>Adds a type with the current type's values and makes it current.</summary>
        Public Function NewType(typeName As String) As FamilyType
            ' There is no check that the name is new; Revit's NewType throws an ArgumentException
            ' for a name a type already has.
            doc.CheckModifiable()
            Dim ft As New FamilyType With {.Name = typeName}
            If CurrentType IsNot Nothing Then
                For Each v In CurrentType.Values
                    ft.Values.Add(v.Key, v.Value)
                Next
            End If
            Types.Add(ft)
            CurrentType = ft
            Return ft
        End Function

        ''' <summary>Takes a formula that is one constant: a number with a decimal point, or for a text
        ''' parameter a text in double quotes.</summary>
        Public Sub SetFormula(familyParameter As FamilyParameter, formula As String)
            ' Nothing as formula is refused here, by the ArgumentException or, for a text
            ' parameter, by a NullReferenceException from formula.Length; Revit takes Nothing as
            ' clearing the parameter's formula.
            doc.CheckModifiable()
            If ValueOfFormula(familyParameter, formula) Is Nothing Then Throw New ArgumentException("Invalid formula: " & formula)
            familyParameter.Formula = formula
        End Sub

        Private Shared Function ValueOfFormula(familyParameter As FamilyParameter, formula As String) As String
            If familyParameter.StorageType = StorageType.String Then
                If formula.Length < 2 OrElse Not formula.StartsWith("""") OrElse Not formula.EndsWith("""") Then Return Nothing
                Dim text As String = formula.Substring(1, formula.Length - 2)
                Return If(text.Contains(""""), Nothing, text)
            End If
            Dim number As Double
            Return If(Double.TryParse(formula, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, number), formula, Nothing)
        End Function

        Public Sub [Set](familyParameter As FamilyParameter, value As Integer)
            ' The number is stored whatever the parameter's storage type or formula; Revit's Set
            ' throws for a parameter that isn't of Integer storage or whose value a formula
            ' determines.
            doc.CheckModifiable()
            CurrentType.Values(familyParameter.Definition.Name) = value.ToString()
        End Sub

        ''' <summary>A parameter's value in the current type: its formula's value, if it has one.</summary>
        Public Function ValueOf(familyParameter As FamilyParameter) As String
            If familyParameter.Formula IsNot Nothing Then Return ValueOfFormula(familyParameter, familyParameter.Formula)
            Dim value As String = Nothing
            If CurrentType IsNot Nothing Then CurrentType.Values.TryGetValue(familyParameter.Definition.Name, value)
            Return value
        End Function
    End Class

    ''' <summary>Only what builds the add-in's symbol code, which nothing calls.</summary>
    Public Class FamilySymbol
        Inherits Element
        Public ReadOnly Property Parameters As New List(Of Parameter)

        Public Function LookupParameter(name As String) As Parameter
            Return Parameters.Find(Function(p) p.Definition.Name = name)
        End Function
    End Class

    Public Class Parameter
        Public Property Definition As New Definition
        Public Property StorageType As StorageType
        Public Property Value As String

        ''' <summary>
        ''' The text is kept as given and True is always returned; Revit parses it in the document's
        ''' display units and returns False when that fails.
        ''' </summary>
        Public Function SetValueString(valueString As String) As Boolean
            Value = valueString
            Return True
        End Function

        Public Function [Set](value As Integer) As Boolean
            Me.Value = value.ToString()
            Return True
        End Function
    End Class

End Namespace
