''' <summary>
''' Reads and writes JobBooks101Config.xml. Each setting is an attribute of the root element, so
''' Settings.Item(key).Value reads or changes it, and Commit saves the file.
''' </summary>
Public Class Xmlconfig

    Public ReadOnly Settings As New Dictionary(Of String, Xml.XmlAttribute)

    Private ReadOnly m_Path As String
    Private ReadOnly m_Document As New Xml.XmlDocument

    ''' <summary>
    ''' Loads the file at strPath. The second argument is not used.
    ''' </summary>
    Public Sub New(ByVal strPath As String, ByVal bFlag As Boolean)
        m_Path = strPath
        m_Document.Load(strPath)
        For Each oSetting As Xml.XmlAttribute In m_Document.DocumentElement.Attributes
            Settings.Add(oSetting.Name, oSetting)
        Next
    End Sub

    Public Sub Commit()
        m_Document.Save(m_Path)
    End Sub

End Class
