Imports System.Configuration
Imports System.IO

''' <summary>
''' ユーザー設定をプログラムと同じフォルダの設定ファイルに保存する設定プロバイダ
''' </summary>
''' <remarks>アプリケーションスコープの設定は既定値のまま扱い、ファイルには書き込まない</remarks>
Public Class PortableSettingsProvider
    Inherits SettingsProvider

    ''' <summary>
    ''' The name is the assembly's file name without extension. The setter ignores its value, so the
    ''' name cannot be changed.
    ''' </summary>
    Public Overrides Property ApplicationName As String
        Get
            Return Path.GetFileNameWithoutExtension(GetType(PortableSettingsProvider).Assembly.Location)
        End Get
        Set(value As String)
        End Set
    End Property

    Public Overrides Sub Initialize(ByVal name As String, ByVal config As Specialized.NameValueCollection)
        ' The base initializer rejects a null or empty name, so a fixed name is supplied in that
        ' case.
        MyBase.Initialize(If(String.IsNullOrEmpty(name), "PortableSettingsProvider", name), config)
    End Sub

    ''' <summary>
    ''' 設定ファイルのパス
    ''' </summary>
    Friend ReadOnly Property SettingsFilePath As String
        Get
            ' The file sits beside the assembly: an assembly at dir\App.exe gives
            ' dir\App.settings.
            Return Path.Combine(Path.GetDirectoryName(GetType(PortableSettingsProvider).Assembly.Location), ApplicationName & ".settings")
        End Get
    End Property

    ''' <summary>
    ''' Reads the file again on every call. Only user-scoped settings take a value from a matching
    ''' setting element; all others keep their default. IsDirty is cleared so that loaded values do
    ''' not count as changes.
    ''' </summary>
    Public Overrides Function GetPropertyValues(ByVal context As SettingsContext, ByVal collection As SettingsPropertyCollection) As SettingsPropertyValueCollection
        Dim values As New SettingsPropertyValueCollection
        Dim doc As XDocument = loadSettings()

        For Each prop As SettingsProperty In collection
            Dim value As New SettingsPropertyValue(prop)
            ' Matches on the name attribute; if names repeat, the first element wins.
            Dim element As XElement = doc.Root.Elements("setting").FirstOrDefault(Function(x) CStr(x.Attribute("name")) = prop.Name)
            If isUserScoped(prop) AndAlso element IsNot Nothing Then
                value.SerializedValue = element.Value
            End If
            value.IsDirty = False
            values.Add(value)
        Next
        Return values
    End Function

    Public Overrides Sub SetPropertyValues(ByVal context As SettingsContext, ByVal collection As SettingsPropertyValueCollection)
        ' The current file is loaded first, so settings outside this collection keep their stored
        ' entries.
        Dim doc As XDocument = loadSettings()

        For Each value As SettingsPropertyValue In collection
            If Not isUserScoped(value.Property) Then Continue For
            ' 読み込まれず変更もされていない値はファイルの内容のまま残す（Monoはその値を空文字列で返すため）
            If Not value.IsDirty AndAlso Not value.Deserialized Then Continue For
            Dim element As XElement = doc.Root.Elements("setting").FirstOrDefault(Function(x) CStr(x.Attribute("name")) = value.Name)
            ' The old entry is removed before the new one is added, so the name is not written
            ' twice. A null serialized value leaves the entry removed.
            If element IsNot Nothing Then element.Remove()
            If value.SerializedValue IsNot Nothing Then
                doc.Root.Add(New XElement("setting", New XAttribute("name", value.Name), value.SerializedValue.ToString))
            End If
            value.IsDirty = False
        Next
        ' The whole document is written back on every call, even when no value was stored.
        doc.Save(SettingsFilePath)
    End Sub

    Private Function loadSettings() As XDocument
        ' Without a file, an empty settings root is returned, so reads give defaults until the
        ' first save.
        If File.Exists(SettingsFilePath) Then
            Return XDocument.Load(SettingsFilePath)
        End If
        Return New XDocument(New XElement("settings"))
    End Function

    Private Shared Function isUserScoped(ByVal prop As SettingsProperty) As Boolean
        ' Attributes are looked up by their type; a result means the property carries
        ' UserScopedSettingAttribute.
        Return prop.Attributes(GetType(UserScopedSettingAttribute)) IsNot Nothing
    End Function

End Class
