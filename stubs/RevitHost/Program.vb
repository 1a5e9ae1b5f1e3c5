' Stand-in for Revit as the host of an add-in, doing Revit's part and no more: it reads an add-in
' manifest, loads its assembly, starts each Application on a stand-in ribbon, runs the command
' class named on the command line on a stand-in project document, and shuts the applications down.
' Usage: RevitHost <manifest.addin> [<command class> [<project file>]]
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Autodesk.Revit.DB
Imports Autodesk.Revit.UI

Module Program
    Function Main(args As String()) As Integer
        If args.Length = 0 Then
            Console.WriteLine("Usage: RevitHost <manifest.addin> [<command class> [<project file>]]")
            Return 2
        End If
        Dim manifest As XDocument = XDocument.Load(args(0))
        Dim folder As String = Path.GetDirectoryName(Path.GetFullPath(args(0)))
        Dim ribbon As New UIControlledApplication
        Dim applications As New List(Of IExternalApplication)
        Dim commands As New Dictionary(Of String, Type)
        ' What the add-in brings along is found beside it, by name.
        AddHandler AppDomain.CurrentDomain.AssemblyResolve,
            Function(sender, e)
                Dim candidate As String = Path.Combine(folder, New AssemblyName(e.Name).Name & ".dll")
                Return If(File.Exists(candidate), Assembly.LoadFrom(candidate), Nothing)
            End Function

        For Each addIn As XElement In manifest.Root.Elements("AddIn")
            Dim asm As Assembly = Assembly.LoadFrom(Path.Combine(folder, addIn.Element("Assembly").Value))
            Dim type As Type = asm.GetType(addIn.Element("FullClassName").Value, True)
            If addIn.@Type = "Application" Then
                Dim application As IExternalApplication = CType(Activator.CreateInstance(type), IExternalApplication)
                Console.WriteLine("OnStartup {0}: {1}", type.FullName, application.OnStartup(ribbon))
                applications.Add(application)
            End If
            For Each t As Type In asm.GetTypes().Where(Function(x) GetType(IExternalCommand).IsAssignableFrom(x))
                commands(t.FullName) = t
            Next
        Next
        PrintRibbon(ribbon)

        If args.Length > 1 Then RunCommand(commands(args(1)), If(args.Length > 2, args(2), Nothing))

        For Each application As IExternalApplication In applications
            Console.WriteLine("OnShutdown {0}: {1}", application.GetType().FullName, application.OnShutdown(ribbon))
        Next
        Return 0
    End Function

    Sub PrintRibbon(ribbon As UIControlledApplication)
        For Each ribbonTab In ribbon.Tabs
            Console.WriteLine("Tab {0}", ribbonTab.Key)
            For Each panel As RibbonPanel In ribbonTab.Value
                Console.WriteLine("  Panel {0}", panel.Name)
                For Each item As RibbonItem In panel.Items
                    Dim button As PushButtonData = TryCast(item.Data, PushButtonData)
                    Console.WriteLine("    {0}", If(button Is Nothing, item.Name, String.Format("{0} ({1})", button.Text, button.ClassName)))
                Next
            Next
        Next
    End Sub

    ''' <summary>Runs the command on the project file (a new project when there is none yet), keeps
    ''' the command's forms going until they are closed, prints the families and saves the project.</summary>
    Sub RunCommand(command As Type, projectFile As String)
        Dim app As New Autodesk.Revit.ApplicationServices.Application
        Dim project As Document = If(projectFile IsNot Nothing AndAlso File.Exists(projectFile), app.OpenDocumentFile(projectFile), New Document)
        Dim data As New ExternalCommandData(New UIApplication(app, New UIDocument(project)))
        Dim message As String = ""
        Try
            Dim result As Result = CType(Activator.CreateInstance(command), IExternalCommand).Execute(data, message, New ElementSet)
            Console.WriteLine("{0}: {1} {2}", command.FullName, result, message)
        Catch ex As Exception
            Console.WriteLine("{0} failed: {1}", command.FullName, ex)
        End Try
        Do While Application.OpenForms.Count > 0
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop

        For Each family As Family In New FilteredElementCollector(project).OfClass(GetType(Family)).ToElements()
            Console.WriteLine("Family {0}", family.Name)
            For Each parameter As FamilyParameter In family.Contents.Parameters
                Console.WriteLine("  {0} = {1}", parameter.Definition.Name, family.Contents.ValueOf(parameter))
            Next
        Next
        If projectFile IsNot Nothing Then project.SaveAs(projectFile)
    End Sub
End Module
