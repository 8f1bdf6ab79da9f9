' Stand-in for the installer's part in setup: it runs an assembly's installers as the setup's
' custom actions do. Usage: InstallHost [/u] ASSEMBLY [/prevInstalled=...] [/upgradingCode=...]
' Each RunInstaller(True) class gets an InstallContext with the other arguments; then
' Install is called, or Uninstall with /u.
Imports System.Collections
Imports System.ComponentModel
Imports System.Configuration.Install
Imports System.Reflection

Module Program

    Sub Main(ByVal args As String())
        Dim uninstall As Boolean = args.Contains("/u")
        Dim rest As List(Of String) = args.Where(Function(a) a <> "/u").ToList()
        Dim assembly As Assembly = Assembly.LoadFrom(rest(0))
        ' What the installer's assembly loads by name (its resource reader among them) comes from
        ' its own folder, as the setup has installed them side by side.
        AddHandler AppDomain.CurrentDomain.AssemblyResolve,
            Function(sender, e) As Assembly
                Dim file As String = IO.Path.Combine(IO.Path.GetDirectoryName(assembly.Location), New AssemblyName(e.Name).Name & ".dll")
                Return If(IO.File.Exists(file), Assembly.LoadFrom(file), Nothing)
            End Function
        For Each type As Type In assembly.GetTypes()
            Dim runInstaller As RunInstallerAttribute = CType(Attribute.GetCustomAttribute(type, GetType(RunInstallerAttribute)), RunInstallerAttribute)
            If runInstaller Is Nothing OrElse Not runInstaller.RunInstaller Then Continue For
            Using installer As Installer = CType(Activator.CreateInstance(type), Installer)
                ' Filled here, as Mono's InstallContext keeps the slash and the name's case in its keys.
                installer.Context = New InstallContext()
                For Each argument As String In rest.Skip(1)
                    Dim pair As String() = argument.TrimStart("/"c, "-"c).Split(New Char() {"="c}, 2)
                    installer.Context.Parameters(pair(0)) = If(pair.Length > 1, pair(1), "true")
                Next
                If uninstall Then
                    installer.Uninstall(Nothing)
                Else
                    installer.Install(New Hashtable())
                End If
                Console.WriteLine(type.FullName & If(uninstall, ": uninstalled", ": installed"))
            End Using
        Next
    End Sub

End Module
