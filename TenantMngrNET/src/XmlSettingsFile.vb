' Reads and writes settings kept in an XML file under the application's startup folder. The
' constructor loads the file once into xmlDoc, and each setter changes the document in memory and
' then saves the whole file at once. Stored values are elements in one section: CheckForPropSetGen
' finds them by a name attribute, and CreateNewPropNode creates one when a write finds none.
' Values may be passed through StringEncryptor. ErrorLogger writes an exception to an event log
' and to a text file below the startup folder.
Option Explicit On

Imports System.Xml

Public NotInheritable Class XmlSettingsFile

    ''' <summary>
    ''' File name relative to the startup folder; every save rebuilds the same path, so writes go
    ''' back to the file that was loaded.
    ''' </summary>
    Private strDocument As String

    Private xmlDoc As New XmlDocument()


    ''' <summary>
    ''' A missing or malformed file makes XmlDocument.Load throw out of the constructor.
    ''' </summary>
    Sub New(ByVal strSource As String)
        strDocument = strSource
        xmlDoc.Load(Application.StartupPath + StringResolver.GetString(-780210674) + strDocument)
    End Sub


    ''' <summary>
    ''' Finds the first element with a resolved tag name and makes sure a resolved section exists
    ''' under the document element. It then appends a new entry carrying strName and strValue as two
    ''' attributes, without looking for an existing entry, so repeated calls add further entries.
    ''' Finally it makes sure an element named strName exists and saves.
    ''' </summary>
    Public Sub AddKeyValue(ByVal strName As String, ByVal strValue As String)

        Dim docRoot, nodElement As XmlNode

        Dim nodInsertBefore As XmlNode

        nodElement = xmlDoc.GetElementsByTagName(StringResolver.GetString(-780144463)).Item(0)

        docRoot = xmlDoc.DocumentElement.Item(StringResolver.GetString(-780144563))

        If (docRoot Is Nothing) Then

            docRoot = xmlDoc.CreateElement(StringResolver.GetString(-780144563))

            ' Places the new section ahead of any existing children, or appends it when there are
            ' none.
            If nodElement.ChildNodes.Count > 0 Then

                nodInsertBefore = nodElement.FirstChild

                nodElement.InsertBefore(docRoot, nodInsertBefore)

            Else

                nodElement.AppendChild(docRoot)

            End If

        End If


        nodInsertBefore = xmlDoc.CreateElement(StringResolver.GetString(-780144538))

        With nodInsertBefore.Attributes.Append(xmlDoc.CreateAttribute(StringResolver.GetString(-780216734)))

            .Value = strName

        End With

        With nodInsertBefore.Attributes.Append(xmlDoc.CreateAttribute(StringResolver.GetString(-780144536)))

            .Value = strValue

        End With

        docRoot.AppendChild(nodInsertBefore)


        ' strName is used as an element name, so it must be a valid XML name or CreateElement
        ' throws.
        docRoot = xmlDoc.DocumentElement.Item(strName)

        If (docRoot Is Nothing) Then

            docRoot = xmlDoc.CreateElement(strName)

            nodElement.AppendChild(docRoot)

        End If


        xmlDoc.Save(Application.StartupPath + StringResolver.GetString(-780210674) + strDocument)

    End Sub
    ''' <summary>
    ''' Returns True when the document element has a child element named strName. Otherwise the
    ''' function ends without a Return and gives the Boolean default, False.
    ''' </summary>
    Public Function ElementExists(ByVal strName As String) As Boolean

        If Not (xmlDoc.DocumentElement.Item(strName) Is Nothing) Then

            Return True

        End If

    End Function

    ''' <summary>
    ''' Sets or adds the attribute on the child element strRoot, then saves. A missing strRoot
    ''' leaves nodRoot as Nothing, and the attribute access throws to the caller.
    ''' </summary>
    Public Sub SetAttributeValue(ByVal strRoot As String, ByVal strAttributeName As String, _
                                ByVal strAttributeValue As String, ByVal bEncrypt As Boolean)

        Dim nodRoot As XmlNode

        Dim nodAttribute As XmlAttribute


        nodRoot = xmlDoc.DocumentElement.Item(strRoot)

        nodAttribute = nodRoot.Attributes.Item(strAttributeName)

        If nodAttribute Is Nothing Then

            nodAttribute = xmlDoc.CreateAttribute(strAttributeName)

            nodRoot.Attributes.Append(nodAttribute)

        End If


        nodAttribute.Value = strAttributeValue


        xmlDoc.Save(Application.StartupPath + StringResolver.GetString(-780210674) + strDocument)

    End Sub

    ''' <summary>
    ''' Locates or creates the entry, optionally encrypts the value through
    ''' StringEncryptor.EncryptTripleDes, writes it into the value attribute and saves. If
    ''' CheckForPropSetGen returns Nothing after an exception, the attribute access throws to the
    ''' caller.
    ''' </summary>
    Public Sub SetStoredValue(ByVal strProp As String, ByVal strValue As String, _
                                ByVal bEncrypt As Boolean)

        Dim nodSource As XmlNode

        Dim strRealValue As String


        nodSource = CheckForPropSetGen(strProp, True)

        If bEncrypt = True Then

            strRealValue = StringEncryptor.EncryptTripleDes(strValue)

        Else

            strRealValue = strValue

        End If


        nodSource.Attributes.Item(StringResolver.GetString(-780144513)).Value = strRealValue

        xmlDoc.Save(Application.StartupPath + StringResolver.GetString(-780210674) + strDocument)

    End Sub
    ''' <summary>
    ''' Appends a new element with the name attribute and an empty value attribute to the section.
    ''' It doesn't save; SetStoredValue's save persists it.
    ''' </summary>
    Private Function CreateNewPropNode(ByVal strProp As String) As XmlNode

        Dim nodGeneral, nodTemp As XmlNode

        Dim xmlAttrib As XmlAttribute

        nodGeneral = xmlDoc.DocumentElement.Item(StringResolver.GetString(-780144637))


        xmlAttrib = xmlDoc.CreateAttribute(StringResolver.GetString(-780144623))

        xmlAttrib.Value = strProp


        Dim xmlAttValue As XmlAttribute

        xmlAttValue = xmlDoc.CreateAttribute(StringResolver.GetString(-780144513))

        xmlAttValue.Value = String.Empty


        nodTemp = xmlDoc.CreateElement(StringResolver.GetString(-780144601))

        nodTemp.Attributes.Append(xmlAttrib)

        nodTemp.Attributes.Append(xmlAttValue)


        nodGeneral.AppendChild(nodTemp)


        Return nodTemp

    End Function
    ''' <summary>
    ''' Returns the first child of the section whose name attribute equals strProperty. With no
    ''' match, it creates one when bCreate is set and otherwise returns Nothing. Any exception, such
    ''' as a missing section or a child without that attribute, also gives Nothing.
    ''' </summary>
    Private Function CheckForPropSetGen(ByVal strProperty As String, ByVal bCreate As Boolean) As XmlNode

        Dim nodGeneral, nodTemp As XmlNode

        Dim bFound As Boolean


        Try

            nodGeneral = xmlDoc.DocumentElement.Item(StringResolver.GetString(-780144637))

            nodTemp = Nothing

            For Each nodTemp In nodGeneral.ChildNodes

                If nodTemp.Attributes.Item(StringResolver.GetString(-780144623)).Value = strProperty Then

                    bFound = True
                    Exit For

                End If

            Next


            If bFound = False Then

                If bCreate = True Then

                    nodTemp = CreateNewPropNode(strProperty)

                Else

                    nodTemp = Nothing

                End If

            End If


            Return nodTemp

        Catch

            Return Nothing

        End Try

    End Function

    ''' <summary>
    ''' Returns an empty string when the entry is missing and when reading or decrypting fails, so
    ''' neither case can be told apart from a stored empty value.
    ''' </summary>
    Public Function ReadValue(ByVal strProp As String, ByVal bDecrypt As Boolean) As String
        'Gets a property from the XML source

        Dim nodSource As XmlNode
        Try

            nodSource = CheckForPropSetGen(strProp, False)
            If nodSource Is Nothing Then
                Return String.Empty
            End If

            If bDecrypt Then
                Return StringEncryptor.DecryptTripleDes(nodSource.Attributes.Item(StringResolver.GetString(-780144513)).Value)
            Else
                Return nodSource.Attributes.Item(StringResolver.GetString(-780144513)).Value
            End If

        Catch
            Return String.Empty
        End Try
    End Function
    ''' <summary>
    ''' Reading a missing attribute creates it empty and saves the file, so this read can change the
    ''' file on disk and returns an empty string. A missing strRoot element, or any other exception,
    ''' also gives an empty string.
    ''' </summary>
    Public Function ReadAttributeValue(ByVal strRoot As String, ByVal strAttributeName As String, ByVal bEncrypt As Boolean) As String

        Dim nodRoot As XmlNode

        Dim nodAttribute As XmlAttribute


        Try

            nodRoot = xmlDoc.DocumentElement.Item(strRoot)


            nodAttribute = nodRoot.Attributes.Item(strAttributeName)

            If nodAttribute Is Nothing Then

                nodAttribute = xmlDoc.CreateAttribute(strAttributeName)

                nodRoot.Attributes.Append(nodAttribute)

                xmlDoc.Save(Application.StartupPath + StringResolver.GetString(-780210674) + strDocument)

            End If


            Return nodAttribute.Value

        Catch

            Return String.Empty

        End Try

    End Function
End Class
Module ErrorLogger

    ''' <summary>
    ''' Writes the message to the resolved event log under the exception's Source, registering that
    ''' source first when it doesn't exist, then appends the stack trace and message to a text file.
    ''' Registering a source typically needs administrative rights. If any event log step throws,
    ''' the text file isn't written and the result is False. Failures inside createLogFile are
    ''' swallowed there and don't change the result.
    ''' </summary>
    Public Function LogException(ByVal ex As Exception, ByVal flushToLog As Boolean) As Boolean


        Try


            'creating an event log
            Dim sSource As String = ex.Source
            Dim sMsg As String = ex.Message
            Dim sLogName As String = StringResolver.GetString(-780144587)
            Dim sMachine As String = StringResolver.GetString(-780211100)
            If Not System.Diagnostics.EventLog.SourceExists(sSource, sMachine) Then
                Dim e As New System.Diagnostics.EventSourceCreationData(sSource, sLogName)
                e.MachineName = sMachine
                System.Diagnostics.EventLog.CreateEventSource(e)
            End If
            Using ev As New System.Diagnostics.EventLog(sLogName, sMachine, sSource)
                ev.WriteEntry(sMsg, EventLogEntryType.Error)
            End Using

            'creating a log file
            Call createLogFile(ex.StackTrace & StringResolver.GetString(-780144189) & ex.Message)

            Return True
        Catch

            Return False
        End Try

    End Function
    ''' <summary>
    ''' Makes sure the log folder exists, then appends to a file whose name is the current time
    ''' formatted, with one resolved substring replaced. Entries whose times format to the same name
    ''' therefore share a file. Any exception is swallowed, so this routine never raises.
    ''' </summary>
    Private Sub createLogFile(ByVal message As String)
        Try

            'Check if the folder exists
            Dim di As New IO.DirectoryInfo(Application.StartupPath & StringResolver.GetString(-780144183))
            If Not di.Exists Then
                IO.Directory.CreateDirectory(Application.StartupPath & StringResolver.GetString(-780144183))
            End If
            'Check if the file exists
            Dim cc As String = Application.StartupPath & StringResolver.GetString(-780144166) & Format(Now, StringResolver.GetString(-780212497)).Replace(StringResolver.GetString(-780144137), StringResolver.GetString(-780144129)) & StringResolver.GetString(-780144249)
            If Not OleDbHelper.FileExists(cc) Then
                Dim sw As IO.StreamWriter = IO.File.CreateText(Application.StartupPath & StringResolver.GetString(-780144166) & Format(Now, StringResolver.GetString(-780212497)).Replace(StringResolver.GetString(-780144137), StringResolver.GetString(-780144129)) & StringResolver.GetString(-780144249))
                sw.Close()
            End If
            'Create entries in the Text file
            Dim d As String = Format(Now, StringResolver.GetString(-780144246))
            Dim f As String = StringResolver.GetString(-780144209) & message
            Dim sw2 As IO.StreamWriter = IO.File.AppendText(Application.StartupPath & StringResolver.GetString(-780144166) & Format(Now, StringResolver.GetString(-780212497)).Replace(StringResolver.GetString(-780144137), StringResolver.GetString(-780144129)) & StringResolver.GetString(-780144249))
            ' Each entry is three lines: the formatted time, the message after a resolved prefix,
            ' and an empty separator line.
            sw2.WriteLine(d)
            sw2.WriteLine(f)
            sw2.WriteLine()
            sw2.Close()
        Catch ex As Exception

        End Try
    End Sub
End Module
