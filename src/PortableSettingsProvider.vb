''' <summary>
''' Keeps every My.Settings value in one file beside the program, so that the program takes its
''' settings along wherever it is copied.
''' </summary>
Public Class PortableSettingsProvider
    Inherits SettingsProvider

    ''' <summary>
    ''' Taken from the running assembly's name; the setter keeps nothing.
    ''' </summary>
    Public Overrides Property ApplicationName() As String
        Get
            Return Reflection.Assembly.GetExecutingAssembly.GetName.Name
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Private ReadOnly Property SettingsFile() As String
        Get
            ' An assembly named PasteCopy gives PasteCopy.settings in the program folder, the file
            ' the settings test deletes and checks.
            Return IO.Path.Combine(My.Application.Info.DirectoryPath, ApplicationName & ".settings")
        End Get
    End Property

    Public Overrides Sub Initialize(ByVal name As String, ByVal config As Collections.Specialized.NameValueCollection)
        ' The name passed in is replaced by ApplicationName.
        MyBase.Initialize(ApplicationName, config)
    End Sub

    Private Function LoadSettings() As XElement
        ' With no file yet, an empty root is used, so every read falls back to defaults and the
        ' first save creates the file.
        If IO.File.Exists(SettingsFile) Then Return XElement.Load(SettingsFile)
        Return <settings/>
    End Function

    ''' <summary>
    ''' Reads the file once per call and builds one value for each requested property from the
    ''' element named after it.
    ''' </summary>
    Public Overrides Function GetPropertyValues(ByVal context As SettingsContext, ByVal collection As SettingsPropertyCollection) As SettingsPropertyValueCollection
        Dim oSettings As XElement = LoadSettings()
        GetPropertyValues = New SettingsPropertyValueCollection
        For Each oProperty As SettingsProperty In collection
            Dim oValue As New SettingsPropertyValue(oProperty)
            Dim oSaved As XElement = oSettings.Element(oProperty.Name)
            'ohne gespeicherten Wert gilt der Standardwert
            If oSaved Is Nothing Then
                oValue.SerializedValue = oProperty.DefaultValue
            Else
                ' The element text is the serialized form, which SettingsPropertyValue
                ' deserializes to the property type when read.
                oValue.SerializedValue = oSaved.Value
            End If
            GetPropertyValues.Add(oValue)
        Next 'oProperty
    End Function

    Public Overrides Sub SetPropertyValues(ByVal context As SettingsContext, ByVal collection As SettingsPropertyValueCollection)
        ' Loads the file first so that elements of properties missing from this collection are
        ' written back unchanged; SetElementValue replaces or adds one element per value, and a
        ' Nothing serialized value removes it.
        Dim oSettings As XElement = LoadSettings()
        For Each oValue As SettingsPropertyValue In collection
            oSettings.SetElementValue(oValue.Name, oValue.SerializedValue)
        Next 'oValue
        oSettings.Save(SettingsFile)
    End Sub
End Class
