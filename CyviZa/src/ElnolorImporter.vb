' Builds a Revit family for one catalog type and loads it into the project document. The type's
' parameter values are read from an XML catalog in a subfolder of the add-in assembly's folder and
' merged with the dimension values passed in. They are then written into a copy of a library RFA
' family, which is saved to a temporary file and loaded. ImportElnolor drives the whole sequence:
' prvReadXMLParams fills the shared dictionary dictParamValues, and prvSetFamilyParameters writes
' it into the family's current type. ElnolorRFAPair carries one requested type with its
' dimensions, and ElnolorImporterException marks data and catalog errors.
#Region "REVIT API DB REFERENCES"
Imports Autodesk.Revit.ApplicationServices
Imports Autodesk.Revit.DB
Imports Autodesk.Revit.UI
Imports System.Windows
Imports System.IO
Imports System.Xml

#End Region
''' <summary>
''' Fields are overwritten on every ImportElnolor call, so one instance imports types one after
''' another, never concurrently.
''' </summary>
Public Class ElnolorImporter
    ''' <summary>
    ''' Set only by the two-argument constructor; ImportElnolor uses moApp to open the library
    ''' family and moDoc as the target project, so an instance built with New() has neither.
    ''' </summary>
    Protected moApp As Autodesk.Revit.ApplicationServices.Application
    Protected moDoc As Autodesk.Revit.DB.Document
    ''' <summary>
    ''' Both paths come from the same library name and LOD subfolder, so each family file is paired
    ''' with a catalog of the same base name.
    ''' </summary>
    Protected msRFAFile As String
    Protected msXMLFile As String
    ''' <summary>
    ''' Names the family type edited in the library and, prefixed with "Elnolor ", the family loaded
    ''' into the project.
    ''' </summary>
    Protected msElnolorType As String
    ''' <summary>
    ''' Selects the IK element of the catalog whose MatNr attribute matches.
    ''' </summary>
    Protected msMatNr As String
    ''' <summary>
    ''' Parameter name to value text. It is cleared and refilled from the XML, then overlaid with
    ''' dialog dimensions, then read by the setters. Values stay strings until the target
    ''' parameter's storage type is known.
    ''' </summary>
    Protected dictParamValues As New Dictionary(Of String, String)
    ''' <summary>
    ''' Lower-case names that prvSetFamilyParameters skips; each name is lowered before the check,
    ''' so "Material Number" is skipped too.
    ''' </summary>
    Protected lstSystemParams As New List(Of String)({"clienttype", "material number"})

    ''' <summary>
    ''' Lower-case words that leave a Double or a non-yes/no Integer family parameter untouched
    ''' instead of being parsed, e.g. "No" or "NOT".
    ''' </summary>
    Private lstIgnoredValues As New List(Of String)({"no", "not"})

    Public Sub New(ByVal app As Autodesk.Revit.ApplicationServices.Application, ByVal doc As Autodesk.Revit.DB.Document)
        Me.moApp = app
        Me.moDoc = doc
    End Sub

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Imports one type. It returns early with a log note if the target family exists, checks both
    ''' data files and builds the parameter values. It then edits and saves a copy of the library
    ''' family, loads it and deletes temporary files. LOGstr is only appended to, and the Finally
    ''' block adds a line break on every path.
    ''' </summary>
    Public Sub ImportElnolor(ByVal IKType As String, ByVal MatNr As String, ByVal RFALibrary As String,
                             ByVal Params As List(Of Tuple(Of String, Double)), ByVal LOD_Subfolder As String, ByRef LOGstr As String)
        ' Base name of the temporary family file; the cleanup step also deletes every AppData file
        ' whose name starts with it.
        Const WORK_DOC_NAME As String = "TemporaryIsokorb"

        Try
            ' Paths are fixed before any check, so the missing-file messages name the exact path,
            ' e.g. library "K" with "DataLOD300" gives <assembly folder>\DataLOD300\K.rfa.
            Me.msRFAFile = prvGetRFAPath(RFALibrary, LOD_Subfolder)
            Me.msXMLFile = prvGetXMLPath(RFALibrary, LOD_Subfolder)
            Me.msElnolorType = IKType
            Me.msMatNr = MatNr

            Dim tmpElnolorPath As String = Me.prvGetTempFilePath(WORK_DOC_NAME)

            ' Duplicate check by name only: a family already called e.g. "Elnolor K50" stops the
            ' import before any file is opened.
            Dim flCollector As New FilteredElementCollector(Me.moDoc)
            Dim existingFamilies As ICollection(Of Element) = flCollector.OfClass(GetType(Family)).ToElements
            Dim importingFamily As Family = Nothing
            Dim existingFamily As Family = Nothing
            For Each el As Element In existingFamilies
                importingFamily = TryCast(el, Family)
                If importingFamily.Name = "Elnolor " + Me.msElnolorType Then
                    LOGstr = LOGstr & String.Format("The type {0} is imported allready and will be skipped!", Me.msElnolorType)
                    Exit Sub
                End If
            Next

            ' Both data files are checked before the temporary path is touched, so a missing file
            ' leaves AppData as it was.
            If Not File.Exists(Me.msXMLFile) Then
                Dim msg As String = String.Format("Missing data file {0}.", Me.msXMLFile)
                Throw New ElnolorImporterException(msg)
            End If

            If Not File.Exists(Me.msRFAFile) Then
                Dim msg As String = String.Format("Missing data file {0}.", Me.msRFAFile)
                Throw New ElnolorImporterException(msg)
            End If

            ' A file left at the temporary path is removed first, because SaveAs later writes to
            ' that same path; an error while deleting is swallowed here.
            If File.Exists(tmpElnolorPath) Then
                Try
                    File.Delete(tmpElnolorPath)
                Catch ex As Exception

                End Try
            End If

            ' Must run before the loop below, because it clears dictParamValues. A catalog value
            ' "160" for "h" with a dialog pair ("h", 180.0) ends as "180".
            Me.prvReadXMLParams()

            'Passing each dimension In the import dialog over the class variable for this type
            For Each dim1 As Tuple(Of String, Double) In Params
                Dim dimName As String = dim1.Item1
                ' Dialog dimensions replace catalog values of the same name. The Double becomes a
                ' string with a decimal point in any culture, e.g. 160.5 becomes "160.5".
                Dim dimValue As String = dim1.Item2.ToString(Globalization.CultureInfo.InvariantCulture)

                If dictParamValues.ContainsKey(dimName) Then 'dictionary param values are from xml file
                    dictParamValues(dimName) = dimValue      ' and params are from the import method
                Else
                    dictParamValues.Add(dimName, dimValue)
                End If
            Next

            ' The library file is opened but never saved under its own path, since the edited
            ' document is saved to the temporary path.
            Dim familyDoc As Document = moApp.OpenDocumentFile(Me.msRFAFile)

            ' Family edits need their own transaction on the family document, apart from the
            ' project transaction further down.
            Dim trFamilyDoc As New Transaction(familyDoc, "Edit family")
            trFamilyDoc.Start()
            Try
                Dim familyMgr As FamilyManager = familyDoc.FamilyManager
                Dim famType As FamilyType = Nothing
                ' If several types share the name, the last match wins. NewType adds the type when the
                ' library lacks it. Either way the type is made current, so Set writes to it.
                For Each ft As FamilyType In familyMgr.Types
                    If (ft.Name = Me.msElnolorType) Then
                        famType = ft
                    End If
                Next

                If famType Is Nothing Then
                    famType = familyMgr.NewType(Me.msElnolorType)
                End If
                familyMgr.CurrentType = famType

                ' Parse problems and missing parameters go to LOGstr rather than stopping the
                ' import.
                Me.prvSetFamilyParameters(familyMgr, LOGstr)

                ' Committed before SaveAs so the saved file holds the new values.
                trFamilyDoc.Commit()

                familyDoc.SaveAs(tmpElnolorPath)
            Catch
                ' A failed edit or save leaves neither an open transaction nor an open document.
                If trFamilyDoc.GetStatus() = TransactionStatus.Started Then trFamilyDoc.RollBack()
                familyDoc.Close(False)
                Throw
            End Try
            familyDoc.Close()

            Dim loadedFamily As Family = Nothing
            ' Loading and renaming share one transaction, so a failed rename also undoes the load.
            Dim tr As New Transaction(Me.moDoc, "Import Elnolor")
            tr.Start()
            Try
                ' A load or rename failure is shown, logged and rolled back, not rethrown, so the
                ' command's loop continues.
                Me.moDoc.LoadFamily(tmpElnolorPath, loadedFamily)
                ' The loaded family takes the temporary file's name, so it is renamed to the name
                ' the duplicate check above looks for.
                loadedFamily.Name = "Elnolor " & Me.msElnolorType
                tr.Commit()
            Catch ex As Exception
                TaskDialog.Show("Revit", ex.Message)
                tr.RollBack()
                LOGstr = LOGstr & String.Format("Error - {0}", ex.Message)
                ' Nothing here means no "Imported." entry is written below.
                loadedFamily = Nothing
            End Try

            ' Cleanup runs whether or not the load succeeded, but only when the temporary file
            ' exists; deletion errors are logged, not thrown.
            If File.Exists(tmpElnolorPath) Then
                Try
                    File.Delete(tmpElnolorPath)

                    ' Prefix matching also removes names such as TemporaryIsokorb.0001.rfa, not
                    ' just the saved file.
                    Dim dirInfo As New DirectoryInfo(prvGetUserDataFolder())
                    Dim fileInfos As FileInfo() = dirInfo.GetFiles()
                    For Each fi As FileInfo In fileInfos
                        If fi.Name.StartsWith(WORK_DOC_NAME) Then
                            fi.Delete()
                        End If
                    Next
                Catch ex As Exception
                    LOGstr = LOGstr & "Error deleting file: " & ex.Message & vbNewLine
                End Try

            End If

            If loadedFamily IsNot Nothing Then LOGstr = LOGstr & "Imported."

        Catch ex As Exception
            ' Rethrows unchanged; the outer Try exists so Finally can end the log line on every
            ' path.
            Throw
        Finally
            LOGstr = LOGstr & vbNewLine
        End Try
    End Sub

    ''' <summary>
    ''' Folder of the executing add-in assembly; the LOD data subfolders are looked up under it.
    ''' </summary>
    Private Function prvGetAppDataFolder() As String
        Dim fi As New FileInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)
        Return fi.DirectoryName
    End Function

    ''' <summary>
    ''' Roaming per-user AppData folder, the same one prvGetTempFilePath uses.
    ''' </summary>
    Private Function prvGetUserDataFolder() As String
        Return System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
    End Function

    Private Function prvGetRFAPath(ByVal RFALibrary As String, ByVal LODFolder As String) As String
        Dim myAppData As String = Me.prvGetAppDataFolder()

        Return Path.Combine(myAppData, LODFolder, RFALibrary & ".rfa")
    End Function

    Private Function prvGetXMLPath(ByVal RFALibrary As String, ByVal LODFolder As String) As String
        Dim myAppData As String = Me.prvGetAppDataFolder()
        Return Path.Combine(myAppData, LODFolder, RFALibrary & ".xml")
    End Function

    ''' <summary>
    ''' Returns the same path on every call, so each import reuses and overwrites one file.
    ''' </summary>
    Private Function prvGetTempFilePath(ByVal TempFileName As String) As String
        ' This is the same roaming AppData folder that the cleanup in ImportElnolor scans.
        Dim myAppData As String = System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        Return Path.Combine(myAppData, TempFileName & ".rfa")
    End Function

    ''' <summary>
    ''' Param elements map IDs to parameter names, and the ParamValue children of the matching IK
    ''' element supply values by ID. Every failure ends as an ElnolorImporterException whose message
    ''' names the file, type or ID.
    ''' </summary>
    Private Sub prvReadXMLParams()
        Me.dictParamValues.Clear()

        Dim xmlDoc As New XmlDocument
        ' With no resolver, loading fetches no external DTDs or entities.
        xmlDoc.XmlResolver = Nothing
        Try
            ' A missing, locked or malformed file all give the same "Invalid data file" message.
            xmlDoc.Load(Me.msXMLFile)
        Catch ex As Exception
            Dim msg As String = String.Format("Invalid data file {0}.", Me.msXMLFile)
            Throw New ElnolorImporterException(msg)
        End Try

        Dim dictXMLParamNames As New Dictionary(Of String, String)
        Try
            Dim xnlParamList As XmlNodeList = xmlDoc.SelectNodes("/Catalog/Parameters/Param")

            For Each xElem As XmlElement In xnlParamList
                ' A repeated ID or a missing attribute throws here and is wrapped below as an
                ' ElnolorImporterException.
                dictXMLParamNames.Add(xElem.Attributes("ID").Value, xElem.Attributes("Name").Value)
            Next

            ' SelectSingleNode takes the first IK element whose MatNr equals the material number;
            ' none found rejects the type.
            Dim query As String = String.Format("/Catalog/Elnolors/IK[@MatNr='{0}']", Me.msMatNr)
            Dim ikSet As XmlNode = xmlDoc.SelectSingleNode(query)
            If ikSet Is Nothing Then
                Dim msg As String = String.Format("Invalid Elnolor type {0}.", Me.msElnolorType)
                Throw New ElnolorImporterException(msg)
            End If
            Dim xnlParValues As XmlNodeList = ikSet.SelectNodes("ParamValue")
            ' Each value must use an ID declared under Parameters, and each name may get one
            ' value: two ParamValue elements with ID 3 map to one name, so the second Add throws.
            For Each xobj In xnlParValues
                Dim idPar, val As String
                idPar = xobj.Attributes("ID").Value
                val = xobj.InnerText

                If dictXMLParamNames.Keys.Contains(idPar) Then
                    Try
                        Me.dictParamValues.Add(dictXMLParamNames(idPar), val)
                    Catch ex As Exception
                        Dim msg As String = String.Format("Invalid parameter ID {0} {1}", idPar, val)
                        Throw New ElnolorImporterException(msg)
                    End Try
                Else
                    Dim msg As String = String.Format("Invalid parameter ID {0} for Elnolor {1}.", idPar, Me.msElnolorType)
                    Throw New ElnolorImporterException(msg)
                End If
            Next
        Catch ex As ElnolorImporterException
            Throw
        Catch ex As Exception
            Throw New ElnolorImporterException(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Writes dictParamValues into the current family type, choosing the conversion by each
    ''' parameter's storage type. System names, empty values and, for numeric parameters, ignored
    ''' words are skipped. Unparseable values and names with no family parameter are logged and
    ''' skipped.
    ''' </summary>
    Private Sub prvSetFamilyParameters(ByVal FamMngr As FamilyManager, Optional ByRef strLog As String = "")
        For Each parName As String In dictParamValues.Keys

            If lstSystemParams.Contains(parName.ToLower) Then
                Continue For
            End If

            Dim val As String = dictParamValues(parName)
            If val = "" Then
                Continue For
            End If
            Dim fp As FamilyParameter = FamMngr.Parameter(parName)
            If Not fp Is Nothing Then
                Select Case fp.StorageType
                    Case StorageType.Double
                        If lstIgnoredValues.Contains(val.ToLower) Then
                            Continue For
                        End If

                        Dim db As Double
                        ' TryParse only validates; the text itself, not db, becomes the formula.
                        If Double.TryParse(val, db) Then
                            FamMngr.SetFormula(fp, val)
                        Else
                            strLog += String.Format("Parse Double error Parameter {0} - value {1}" + vbCrLf, parName, val)
                        End If

                    Case StorageType.String
                        ' A text formula is the text in double quotes.
                        FamMngr.SetFormula(fp, """" & val & """")

                    Case StorageType.Integer
                        ' Yes/no parameters take 1 for yes, y, 1 or true in any case and 0 for all
                        ' other text, so "no" sets false rather than being skipped.
                        If fp.Definition.ParameterType = ParameterType.YesNo Then
                            Dim LTrue As New List(Of String)({"yes", "y", "1", "true"})
                            If LTrue.Contains(val.ToLower) Then
                                FamMngr.Set(fp, 1)
                            Else
                                FamMngr.Set(fp, 0)
                            End If
                            Continue For
                        End If

                        ' Other integer parameters must parse as whole numbers: "3" is applied but
                        ' "3.5" is logged.
                        If lstIgnoredValues.Contains(val.ToLower) Then
                            Continue For
                        End If

                        Dim int As Integer
                        If Integer.TryParse(val, int) Then
                            FamMngr.SetFormula(fp, val)
                        Else
                            strLog += String.Format("Parse Integer error Parameter {0} - value {1}" + vbCrLf, parName, val)
                        End If

                End Select
            Else
                strLog += "Missing parameter -" + parName + vbCrLf
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same conversions on a type's parameters through SetValueString and Set, without the
    ''' system-name and ignored-word skips, and with a log line for each value set. Revit requires
    ''' an open transaction on the symbol's document for these changes.
    ''' </summary>
    Private Sub prvSetSymbolParameters(ByVal famSymb As FamilySymbol, Optional ByRef strLog As String = "")
        For Each parName As String In dictParamValues.Keys
            Dim val As String = dictParamValues(parName)
            If val = "" Then
                Continue For
            End If
            Dim sp As Parameter = famSymb.LookupParameter(parName)
            If Not sp Is Nothing Then
                Select Case sp.StorageType
                    Case StorageType.Double
                        Dim db As Double
                        If Double.TryParse(val, db) Then
                            sp.SetValueString(val)
                            strLog += String.Format("Param set {0} - {1}" + vbCrLf, parName, val)
                        Else
                            strLog += String.Format("Parse error {0} - {1}" + vbCrLf, parName, val)
                        End If
                    Case StorageType.String
                        ' String parameters get the raw text, without the quotes that formulas
                        ' need.
                        sp.SetValueString(val)
                    Case StorageType.Integer
                        If sp.Definition.ParameterType = ParameterType.YesNo Then
                            Dim LTrue As New List(Of String)({"yes", "y", "1", "true"})
                            If LTrue.Contains(val.ToLower) Then
                                sp.Set(1)
                                strLog += String.Format("Boolean param set TRUE {0} - {1}" + vbCrLf, parName, val)
                            Else
                                sp.Set(0)
                                strLog += String.Format("Boolean param set FALSE {0} - {1}" + vbCrLf, parName, val)
                            End If
                            Continue For
                        End If

                        Dim int As Integer
                        If Integer.TryParse(val, int) Then
                            sp.SetValueString(val)
                            strLog += String.Format("Param set {0} - {1}" + vbCrLf, parName, val)
                        Else
                            strLog += String.Format("Parse error {0} - {1}" + vbCrLf, parName, val)
                        End If
                End Select
            Else
                strLog += "Missing parameter -" + parName + vbCrLf
            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes each name and value to the console in dictionary order.
    ''' </summary>
    Private Sub prvDump()
        For Each parName As String In dictParamValues.Keys
            Console.WriteLine(parName + " = " + dictParamValues(parName))
        Next
    End Sub
End Class
''' <summary>
''' One type chosen in the dialog: its name, material number, library name and the dimension pairs
''' that override catalog values. Params is an empty list after construction, not Nothing.
''' </summary>
Public Class ElnolorRFAPair
    Public Property ElnolorType As String
    Public Property MatNr As String
    Public Property RFALibrary As String
    Public Property Params() As List(Of Tuple(Of String, Double))

    Public Sub New(ByVal IKType As String, ByVal MatNr As String, ByVal RFALibrary As String)
        Me.ElnolorType = IKType
        Me.MatNr = MatNr
        Me.RFALibrary = RFALibrary
        Me.Params = New List(Of Tuple(Of String, Double))
    End Sub
End Class

''' <summary>
''' Raised for missing or invalid data files, unknown types and bad parameter IDs; deriving from
''' ApplicationException lets callers catch it apart from other errors.
''' </summary>
Public Class ElnolorImporterException
    Inherits ApplicationException
    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(message As String)
        MyBase.New(message)
    End Sub

    Public Sub New(message As String, ByVal InnerException As Exception)
        MyBase.New(message, InnerException)
    End Sub
End Class
