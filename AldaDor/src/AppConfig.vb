' Persists a handful of application settings in an XML file at the shared path m_sConfigFilePath,
' laid out as a Configuration root holding Section elements that each hold Key elements with Name
' and Value attributes. GetSettings fills the shared fields from the Database section, and
' SaveSettings writes them back one key at a time through WriteConfig. Each read or write loads
' the whole file and, for writes, saves it again. WriteConfig does nothing when the file is
' absent, so a first GetSettings call, which creates a default file, must come before saving can
' take effect. Errors are logged through AppXML.ErrorLog and also shown to the user.
Imports System.Xml
Imports System.Windows.Forms
Imports System.IO

''' <summary>
''' All members are Shared and operate on shared fields, so there is one settings state per
''' application.
''' </summary>
Public Class AppConfig

    ''' <summary>
    ''' WriteConfig catches and reports its own exceptions, so this returns True even when an
    ''' individual key fails to save. Six calls mean six separate load-and-save cycles on the file.
    ''' </summary>
    Public Shared Function SaveSettings() As Boolean
        Try
            WriteConfig("Database", "AccessID", m_strAccessID)
            WriteConfig("Database", "ProxyURL", m_strProxyURL)
            ' CStr turns the Boolean into "True" or "False", the same text CBool accepts when
            ' GetSettings reads it back.
            WriteConfig("Database", "UseProxy", CStr(m_bUseProxy))
            WriteConfig("Database", "BeepVolume", CStr(m_lBeepVolume))
            WriteConfig("Database", "BeepFrequency", CStr(m_lBeepFrequency))
            WriteConfig("Database", "BeepDuration", CStr(m_lBeepDuration))
            Return True
        Catch ex As Exception
            AppXML.ErrorLog("AppConfig_SaveSettings", ex.Message)
            MessageBox.Show(ex.Message, "SaveSettings")
            Return False
        End Try
    End Function

    Public Shared Function GetSettings() As Boolean
        Try
            ' When the file is missing, the shared fields keep their current values and False is
            ' returned, after a default file has been written.
            If File.Exists(m_sConfigFilePath) = True Then
                m_strAccessID = ReadConfig(m_sConfigFilePath, "Database", "AccessID")
                m_strProxyURL = ReadConfig(m_sConfigFilePath, "Database", "ProxyURL")
                ' The stored text goes through CBool and CInt, so a value that does not convert
                ' raises an exception that the Catch below reports.
                m_bUseProxy = CBool(ReadConfig(m_sConfigFilePath, "Database", "UseProxy"))
                m_lBeepVolume = CInt(ReadConfig(m_sConfigFilePath, "Database", "BeepVolume"))
                m_lBeepFrequency = CInt(ReadConfig(m_sConfigFilePath, "Database", "BeepFrequency"))
                m_lBeepDuration = CInt(ReadConfig(m_sConfigFilePath, "Database", "BeepDuration"))
                Return True
            Else
                CreateNewXMLFile()
                Return False
            End If
        Catch ex As Exception
            AppXML.ErrorLog("AppConfig_GetSettings", ex.Message)
            MessageBox.Show(ex.Message, "GetSettings")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Takes an explicit path, unlike WriteConfig, which always uses m_sConfigFilePath. If no
    ''' matching section or key exists, the function result is never assigned and stays Nothing. If
    ''' several keys match, the last one in document order wins because the loop keeps going after a
    ''' match.
    ''' </summary>
    Public Shared Function ReadConfig(ByVal sFilePath As String, ByVal strSection As String, ByVal strKey As String) As String
        Dim myXmlDocument As New XmlDocument

        Try
            myXmlDocument.Load(sFilePath)

            Dim rootElement As XmlElement = myXmlDocument.DocumentElement
            If rootElement.Name = "Configuration" Then
                For Each sectionElement As XmlElement In rootElement.ChildNodes
                    ' A section only matches when its first attribute is Name, so a Section
                    ' element with another attribute written first is skipped.
                    If sectionElement.Name = "Section" AndAlso (sectionElement.Attributes(0).Name = "Name" And sectionElement.Attributes(0).Value = strSection) Then
                        'Found the required section
                        For Each keyElement As XmlElement In sectionElement.ChildNodes
                            If keyElement.Name = "Key" And keyElement.Attributes("Name").Value = strKey Then
                                'Found the required Key element within the required section.
                                'Read the value from the "value" attribute of the Key element
                                ReadConfig = keyElement.Attributes("Value").Value
                            End If
                        Next
                    End If
                Next
            End If
        Catch ex As Exception
            AppXML.ErrorLog("AppConfig_ReadConfig", ex.Message)
            MessageBox.Show(ex.Message, "ReadConfig")
            ReadConfig = ""
        End Try
    End Function

    ''' <summary>
    ''' Updates every matching key in the named section, adds the key when the section lacks it, and
    ''' adds the section when the root lacks it.
    ''' </summary>
    Public Shared Sub WriteConfig(ByVal strSection As String, ByVal strKey As String, ByVal strValue As String)
        If File.Exists(m_sConfigFilePath) = True Then
            Dim myXmlDocument As New XmlDocument
            Dim bKeyFound As Boolean = False
            Dim bSectionFound As Boolean = False

            Try
                myXmlDocument.Load(m_sConfigFilePath)

                Dim rootElement As XmlElement = myXmlDocument.DocumentElement
                If rootElement.Name = "Configuration" Then
                    For Each sectionElement As XmlElement In rootElement.ChildNodes
                        If sectionElement.Name = "Section" AndAlso (sectionElement.Attributes(0).Name = "Name" And sectionElement.Attributes(0).Value = strSection) Then
                            'Found the required section
                            For Each keyElement As XmlElement In sectionElement.ChildNodes
                                If keyElement.Name = "Key" And keyElement.Attributes("Name").Value = strKey Then
                                    'Found the required Key element within the required section.
                                    'Write the specified value into the "value" attribute of the Key element
                                    keyElement.Attributes("Value").Value = strValue
                                    bKeyFound = True
                                End If
                            Next

                            ' Checked once per matching section, so each section with the
                            ' requested name gets either its existing key updated or a new key
                            ' appended.
                            If bKeyFound = False Then
                                'The required key was not found, so create it
                                Dim newKey As XmlElement = myXmlDocument.CreateElement("Key")
                                newKey.SetAttribute("Name", strKey)
                                newKey.SetAttribute("Value", strValue)
                                sectionElement.AppendChild(newKey)
                            End If

                            bSectionFound = True
                        End If
                    Next

                    ' A new section is appended after the existing sections and holds only the
                    ' single key being written.
                    If bSectionFound = False Then
                        'The section was not found, so create it
                        Dim newSection As XmlElement = myXmlDocument.CreateElement("Section")
                        newSection.SetAttribute("Name", strSection)
                        rootElement.AppendChild(newSection)

                        Dim newKey As XmlElement = myXmlDocument.CreateElement("Key")
                        newKey.SetAttribute("Name", strKey)
                        newKey.SetAttribute("Value", strValue)
                        newSection.AppendChild(newKey)
                    End If

                End If
                ' The document is saved even when the root is not Configuration, in which case it
                ' is written back without any change.
                myXmlDocument.Save(m_sConfigFilePath)
            Catch ex As Exception
                AppXML.ErrorLog("AppConfig_WriteConfig", ex.Message)
                MessageBox.Show(ex.Message, "WriteConfig")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Builds the default file. Username and Password keys are written, but GetSettings never reads
    ''' them.
    ''' </summary>
    Private Shared Sub CreateNewXMLFile()
        Dim myXmlDocument As New XmlDocument
        Dim myXmlDeclaration As XmlDeclaration = myXmlDocument.CreateXmlDeclaration("1.0", "UTF-8", String.Empty)
        Dim baseElement As XmlElement = myXmlDocument.CreateElement("Configuration")

        Try
            ' At this point the document has no element, so DocumentElement is Nothing and
            ' InsertBefore appends the declaration as the first node.
            myXmlDocument.InsertBefore(myXmlDeclaration, myXmlDocument.DocumentElement)
            myXmlDocument.AppendChild(baseElement)

            Dim newKey As XmlElement
            Dim newSection As XmlElement = myXmlDocument.CreateElement("Section")
            newSection.SetAttribute("Name", "Database")
            ' The root is still empty, so prepending and appending give the same result here.
            myXmlDocument.DocumentElement.PrependChild(newSection)

            newKey = myXmlDocument.CreateElement("Key")
            newKey.SetAttribute("Name", "Username")
            newKey.SetAttribute("Value", "")
            newSection.AppendChild(newKey)

            newKey = myXmlDocument.CreateElement("Key")
            newKey.SetAttribute("Name", "Password")
            newKey.SetAttribute("Value", "")
            newSection.AppendChild(newKey)

            newKey = myXmlDocument.CreateElement("Key")
            newKey.SetAttribute("Name", "AccessID")
            newKey.SetAttribute("Value", "")
            newSection.AppendChild(newKey)

            newKey = myXmlDocument.CreateElement("Key")
            newKey.SetAttribute("Name", "UseProxy")
            ' "False" is stored as text so that CBool in GetSettings can parse it on the next
            ' load.
            newKey.SetAttribute("Value", "False")
            newSection.AppendChild(newKey)

            newKey = myXmlDocument.CreateElement("Key")
            newKey.SetAttribute("Name", "ProxyURL")
            newKey.SetAttribute("Value", "")
            newSection.AppendChild(newKey)

            newKey = myXmlDocument.CreateElement("Key")
            newKey.SetAttribute("Name", "BeepVolume")
            ' Numeric defaults are stored as text, and GetSettings converts them with CInt. For
            ' example, "1500" becomes a frequency of 1500.
            newKey.SetAttribute("Value", "3")
            newSection.AppendChild(newKey)

            newKey = myXmlDocument.CreateElement("Key")
            newKey.SetAttribute("Name", "BeepFrequency")
            newKey.SetAttribute("Value", "1500")
            newSection.AppendChild(newKey)

            newKey = myXmlDocument.CreateElement("Key")
            newKey.SetAttribute("Name", "BeepDuration")
            newKey.SetAttribute("Value", "500")
            newSection.AppendChild(newKey)

            ' Overwrites any file at the path. It is called only when GetSettings found no file.
            myXmlDocument.Save(m_sConfigFilePath)

        Catch ex As Exception
            AppXML.ErrorLog("AppConfig_CreateNewXMLFile", ex.Message)
            MessageBox.Show(ex.Message, "CreateNewXMLFile")
        End Try
    End Sub

End Class
