' Why this provider exists: under Mono (6.8) LocalFileSettingsProvider does not persist user settings. It changes a
' value that a config file already holds in place, which Mono's configuration does not count as a change (user.config
' is written as "<userSettings />"), and it writes a setting not yet read as empty (after Reload UF, Ambiente, Modelo
' read blank). Under Mono this provider writes every user-scoped value itself, as XML, to the same user.config that
' Mono's provider reads them back from (with the section's declaration, which a host's own .config, e.g. the tests',
' may lack); on .NET it is LocalFileSettingsProvider unchanged.
Imports System.Configuration
Imports System.Reflection

Namespace My

    <SettingsProvider(GetType(UserConfigSettingsProvider))>
    Partial Friend NotInheritable Class MySettings
    End Class

    Friend Class UserConfigSettingsProvider
        Inherits LocalFileSettingsProvider

        Public Overrides Sub SetPropertyValues(context As SettingsContext, values As SettingsPropertyValueCollection)
            If Type.GetType("Mono.Runtime") Is Nothing Then MyBase.SetPropertyValues(context, values) : Return
            Dim secao As New XElement(CStr(context("GroupName")))
            For Each valor As SettingsPropertyValue In values
                If valor.Property.Attributes.Contains(GetType(UserScopedSettingAttribute)) Then secao.Add(New XElement("setting", New XAttribute("name", valor.Name), New XAttribute("serializeAs", "String"), New XElement("value", ComponentModel.TypeDescriptor.GetConverter(valor.Property.PropertyType).ConvertToString(valor.PropertyValue))))
            Next
            Dim arquivo = CStr(GetType(LocalFileSettingsProvider).Assembly.GetType("System.Configuration.CustomizableFileSettingsProvider").GetProperty("UserLocalFullPath", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing))
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(arquivo))
            Dim declaracao As New XElement("sectionGroup", New XAttribute("name", "userSettings"), New XAttribute("type", GetType(UserSettingsGroup).AssemblyQualifiedName),
                                           New XElement("section", New XAttribute("name", secao.Name), New XAttribute("type", GetType(ClientSettingsSection).AssemblyQualifiedName), New XAttribute("allowExeDefinition", "MachineToLocalUser")))
            Call New XDocument(New XElement("configuration", New XElement("configSections", declaracao), New XElement("userSettings", secao))).Save(arquivo)
        End Sub
    End Class
End Namespace
