' Why this provider exists: under Mono (6.8) LocalFileSettingsProvider does not persist user settings. It changes a
' value that a config file already holds in place, which Mono's configuration does not count as a change (user.config
' is written as "<userSettings />"), and it writes a setting not yet read as empty (after Reload UF, Ambiente, Modelo
' read blank). Nor does it read the program's .config as .NET does: no connection string, and each <userSettings>
' value that user.config lacks comes back as its default. Under Mono this provider takes those from the .config (the
' host's, as ConfigurationManager reads it) and writes itself, as XML, to the same user.config that Mono's provider
' reads, the user-scoped values that differ from the .config's (with the section's declaration, which a host's own
' .config, e.g. the tests', may lack); on .NET it is LocalFileSettingsProvider unchanged.
Imports System.Configuration
Imports System.Reflection

Namespace My

    <SettingsProvider(GetType(UserConfigSettingsProvider))>
    Partial Friend NotInheritable Class MySettings
    End Class

    Friend Class UserConfigSettingsProvider
        Inherits LocalFileSettingsProvider

        Public Overrides Function GetPropertyValues(context As SettingsContext, properties As SettingsPropertyCollection) As SettingsPropertyValueCollection
            Dim valores = MyBase.GetPropertyValues(context, properties)
            If Type.GetType("Mono.Runtime") Is Nothing Then Return valores
            Dim grupo = CStr(context("GroupName")), guardados = If(IO.File.Exists(Caminho()), XDocument.Load(Caminho()).Descendants("setting").Select(Function(s) s.@name).ToList(), New List(Of String))
            Dim secao = TryCast(ConfigurationManager.GetSection("userSettings/" & grupo), ClientSettingsSection)
            For Each valor As SettingsPropertyValue In valores
                ' The .config's value stands as the setting's default (what Mono's Reset turns to, as .NET's does) and
                ' counts where user.config holds none.
                Dim conexao = ConfigurationManager.ConnectionStrings(grupo & "." & valor.Name)
                Dim elemento = If(secao Is Nothing, Nothing, secao.Settings.Get(valor.Name))
                If conexao IsNot Nothing Then valor.Property.DefaultValue = conexao.ConnectionString
                If elemento IsNot Nothing Then valor.Property.DefaultValue = elemento.Value.ValueXml.InnerText
                If conexao IsNot Nothing OrElse (valor.Property.Attributes.Contains(GetType(UserScopedSettingAttribute)) AndAlso Not guardados.Contains(valor.Name)) Then valor.SerializedValue = valor.Property.DefaultValue
            Next
            Return valores
        End Function

        Public Overrides Sub SetPropertyValues(context As SettingsContext, values As SettingsPropertyValueCollection)
            If Type.GetType("Mono.Runtime") Is Nothing Then MyBase.SetPropertyValues(context, values) : Return
            Dim secao As New XElement(CStr(context("GroupName")))
            For Each valor As SettingsPropertyValue In values
                Dim texto = ComponentModel.TypeDescriptor.GetConverter(valor.Property.PropertyType).ConvertToString(valor.PropertyValue)
                If valor.Property.Attributes.Contains(GetType(UserScopedSettingAttribute)) AndAlso texto <> CStr(valor.Property.DefaultValue) Then secao.Add(New XElement("setting", New XAttribute("name", valor.Name), New XAttribute("serializeAs", "String"), New XElement("value", texto)))
            Next
            Dim arquivo = Caminho()
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(arquivo))
            Dim declaracao As New XElement("sectionGroup", New XAttribute("name", "userSettings"), New XAttribute("type", GetType(UserSettingsGroup).AssemblyQualifiedName),
                                           New XElement("section", New XAttribute("name", secao.Name), New XAttribute("type", GetType(ClientSettingsSection).AssemblyQualifiedName), New XAttribute("allowExeDefinition", "MachineToLocalUser")))
            Call New XDocument(New XElement("configuration", New XElement("configSections", declaracao), New XElement("userSettings", secao))).Save(arquivo)
        End Sub

        ' Mono's user.config (its provider sets the path on its first read).
        Private Shared Function Caminho() As String
            Return CStr(GetType(LocalFileSettingsProvider).Assembly.GetType("System.Configuration.CustomizableFileSettingsProvider").GetProperty("UserLocalFullPath", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing))
        End Function
    End Class
End Namespace
