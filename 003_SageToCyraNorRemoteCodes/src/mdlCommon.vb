' Shared helpers for moving values between XML text, database records and SQL text. The XML
' readers load a string into a document and return text or an attribute from the last node an
' XPath query matches. The two FN overloads turn null fields and placeholder date or time text
' into "" and trim everything else; FD runs a code lookup and reads its result through FN. FQ, FBN
' and FBD shape values for building SQL statements, while TU, BE, AllNumeric and FixPhone
' normalise plain strings.
Imports System.Data.SqlClient
Imports System.IO

Module mdlCommon

    ''' <summary>
    ''' Every node the XPath in WhichField matches overwrites the result, so the inner text of the
    ''' last match's first child wins. A node with no children throws inside the loop, the empty
    ''' Catch swallows it, and the earlier value stays. No match returns "", while malformed XML
    ''' throws from LoadXml to the caller.
    ''' </summary>
    Friend Function FindXMLField(ByVal XMLBlock As String, ByVal WhichField As String)
        FindXMLField = ""
        Dim xmlNode As Xml.XmlNode
        Dim xmlNodeList As Xml.XmlNodeList
        Dim XMLDoc As New Xml.XmlDocument
        ' With no resolver, loading does not fetch external DTDs or entities named in the XML.
        XMLDoc.XmlResolver = Nothing
        XMLDoc.LoadXml(XMLBlock)
        xmlNodeList = XMLDoc.SelectNodes(WhichField)
        For Each xmlNode In xmlNodeList
            Try
                FindXMLField = xmlNode.ChildNodes.Item(0).InnerText
            Catch ex As Exception
            End Try
        Next
    End Function

    ''' <summary>
    ''' Works like FindXMLField but reads the named attribute. On a node without that attribute,
    ''' Item returns Nothing, reading Value throws, and the Catch keeps the previous match's value.
    ''' </summary>
    Friend Function FindXMLAttribute(ByVal XMLBlock As String, ByVal WhichField As String, ByVal WhichAttribute As String)
        FindXMLAttribute = ""
        Dim xmlNode As Xml.XmlNode
        Dim xmlNodeList As Xml.XmlNodeList
        Dim XMLDoc As New Xml.XmlDocument
        XMLDoc.XmlResolver = Nothing
        XMLDoc.LoadXml(XMLBlock)
        xmlNodeList = XMLDoc.SelectNodes(WhichField)
        For Each xmlNode In xmlNodeList
            Try
                FindXMLAttribute = xmlNode.Attributes.Item(WhichAttribute).Value
            Catch ex As Exception
            End Try
        Next
    End Function

    ''' <summary>
    ''' Upper-cases first and then trims, so " ab " becomes "AB".
    ''' </summary>
    Friend Function TU(ByVal WhichString As String) As String
        Return Trim(UCase(WhichString))
    End Function

    ''' <summary>
    ''' Trims the field and adds the trimmed character at whichever end lacks it. BE(" abc ", "'")
    ''' gives "'abc'", and "'abc" gains only the closing quote. With a blank WhichChar the trimmed
    ''' field is returned.
    ''' </summary>
    Friend Function BE(ByVal WhichField As String, ByVal WhichChar As String) As String
        Dim RetVal As String
        RetVal = Trim(WhichField)
        If Len(Trim(WhichChar)) > 0 Then
            If Left(RetVal, 1) <> Trim(WhichChar) Then
                RetVal = Trim(WhichChar) & RetVal
            End If
            If Right(RetVal, 1) <> Trim(WhichChar) Then
                RetVal = RetVal & Trim(WhichChar)
            End If
        Else
            BE = WhichField
        End If
        Return RetVal
    End Function

    Friend Sub WriteFile(ByVal xPath As String, ByVal xText As String)
        ' CreateText creates the file or overwrites an existing one, and WriteLine adds a line
        ' terminator after xText.
        Dim SW As StreamWriter = File.CreateText(xPath)
        SW.WriteLine(xText)
        SW.Close()
        SW = Nothing
    End Sub

    ''' <summary>
    ''' Doubles each single quote first, so O'Brien becomes O''Brien and can sit inside a quoted SQL
    ''' literal. It then removes a fixed list of substrings, matching case-insensitively where
    ''' CompareMethod.Text is given, shortens each "--" to "-", and trims the result.
    ''' </summary>
    Friend Function FQ(ByVal WhichField As String) As String
        Dim RetVal As String
        Dim NewField As String
        NewField = ""
        For i As Integer = 1 To Len(WhichField)
            RetVal = Mid(WhichField, i, 1)
            If RetVal = "'" Then
                RetVal = RetVal & "'"
            End If
            NewField = NewField & RetVal
        Next
        NewField = Replace(NewField, "xp_", "", , , CompareMethod.Text)
        NewField = Replace(NewField, "sp_", "", , , CompareMethod.Text)
        NewField = Replace(NewField, "--", "-")
        NewField = Replace(NewField, "alter table", "", , , CompareMethod.Text)
        NewField = Replace(NewField, "drop table", "", , , CompareMethod.Text)
        NewField = Replace(NewField, "create table", "", , , CompareMethod.Text)
        NewField = Replace(NewField, "create database", "", , , CompareMethod.Text)
        NewField = Replace(NewField, "alter table", "", , , CompareMethod.Text)
        NewField = Replace(NewField, "alter column", "", , , CompareMethod.Text)
        NewField = Replace(NewField, "drop column", "", , , CompareMethod.Text)
        NewField = Replace(NewField, "drop database", "", , , CompareMethod.Text)
        NewField = Replace(NewField, "1=1", "", , , CompareMethod.Text)
        NewField = Replace(NewField, "union select", "", , , CompareMethod.Text)
        NewField = Replace(NewField, "/*", "", , , CompareMethod.Text)
        NewField = Replace(NewField, "*/", "", , , CompareMethod.Text)
        NewField = Replace(NewField, "boot.ini", "", , , CompareMethod.Text)
        NewField = Replace(NewField, "../", "", , , CompareMethod.Text)
        NewField = Replace(NewField, "%27", "", , , CompareMethod.Text)
        NewField = Replace(NewField, ";dir", "", , , CompareMethod.Text)
        NewField = Replace(NewField, "|dir", "", , , CompareMethod.Text)
        NewField = Replace(NewField, "<script", "", , , CompareMethod.Text)
        NewField = Replace(NewField, "</script>", "", , , CompareMethod.Text)
        NewField = Replace(NewField, "language=javascript", "", , , CompareMethod.Text)
        NewField = Replace(NewField, "language=""javascript""", "", , , CompareMethod.Text)
        Return Trim(NewField)
    End Function

    ''' <summary>
    ''' GetOrdinal throws for a field name the record lacks. Non-null values are converted to text
    ''' and trimmed, and the checks below compare that text. Whether a date placeholder matches
    ''' therefore depends on the current culture's date format.
    ''' </summary>
    Friend Function FN(ByVal WhichRecord As System.Data.IDataRecord, ByVal WhichField As String) As String
        Dim RetVal As String
        RetVal = ""
        If WhichRecord.IsDBNull(WhichRecord.GetOrdinal(WhichField)) Then
            RetVal = ""
        Else
            RetVal = Trim(WhichRecord.Item(WhichField))
        End If
        If RetVal = "1/1/1900" Or RetVal = "01/01/1900" Then RetVal = ""
        If RetVal = "12/30/1899" Then RetVal = ""
        '----------------------------------------------------------------------------------
        '--date fix is for access databases any other should support the system DBNULL...
        '----------------------------------------------------------------------------------
        If RetVal = "12:00:00 AM" Then
            RetVal = ""
        End If
        Return RetVal
    End Function

    ''' <summary>
    ''' Follows the same rules as the IDataRecord overload but reads through the row indexer, which
    ''' throws for an unknown column.
    ''' </summary>
    Friend Function FN(ByVal WhichRecord As System.Data.DataRow, ByVal WhichField As String) As String
        FN = ""
        If IsDBNull(WhichRecord(WhichField)) Then
            FN = ""
        Else
            FN = Trim(WhichRecord(WhichField))
        End If
        If FN = "1/1/1900" Or FN = "01/01/1900" Then FN = ""
        If FN = "12/30/1899" Then FN = ""
        '----------------------------------------------------------------------------------
        '--date fix is for access databases any other should support the system DBNULL...
        '----------------------------------------------------------------------------------
        If FN = "12:00:00 AM" Then
            FN = ""
        End If
    End Function

    ''' <summary>
    ''' Returns the description of a code in the recruiting database's code table, e.g.
    ''' FD("TRM", "ST", conCR) gives the text stored for status TRM. An unknown code gives "".
    ''' </summary>
    Friend Function FD(ByVal WhichCode As String, ByVal WhichTable As String, ByVal conCR As SqlConnection) As String
        Dim RetVal As String = ""
        ' conCR must already be open. The values are bound as parameters, so WhichCode needs no FQ
        ' quoting. Only the first returned row is read.
        Dim sqlCommand As New SqlCommand("select descr from codetables where code=@code and wtable=@wtable", conCR)
        sqlCommand.Parameters.AddWithValue("@code", WhichCode)
        sqlCommand.Parameters.AddWithValue("@wtable", WhichTable)
        Dim sdrCode As SqlDataReader = sqlCommand.ExecuteReader()
        If sdrCode.Read() Then RetVal = FN(sdrCode, "descr")
        sdrCode.Close()
        Return RetVal
    End Function

    ''' <summary>
    ''' Keeps each character that IsNumeric accepts, so "a1b2" gives "12". Blank or all-space input
    ''' returns "".
    ''' </summary>
    Friend Function AllNumeric(ByVal xString As String) As String
        Dim RetVal As String = ""
        If Len(Trim(xString)) > 0 Then
            For i As Integer = 1 To Len(xString)
                If IsNumeric(Mid(xString, i, 1)) Then RetVal = RetVal & Mid(xString, i, 1)
            Next
        End If
        AllNumeric = RetVal
    End Function

    ''' <summary>
    ''' Strips commas and dollar signs, then returns the text only if IsNumeric accepts it.
    ''' "$1,250.50" gives "1250.50", and both "abc" and blank input give "0". The result suits an
    ''' unquoted numeric SQL value.
    ''' </summary>
    Friend Function FBN(ByVal WhichValue As String) As String
        If Len(Trim(WhichValue)) = 0 Then
            Return "0"
        Else
            Dim xRetVal As String = Replace(Replace(Trim(WhichValue), ",", ""), "$", "")
            If IsNumeric(xRetVal) Then
                Return xRetVal
            Else
                Return "0"
            End If
        End If
    End Function

    ''' <summary>
    ''' Blank input yields the unquoted SQL keyword null. Otherwise the trimmed value is wrapped in
    ''' single quotes as it stands, so "x" gives 'x'.
    ''' </summary>
    Friend Function FBD(ByVal WhichValue As String) As String
        If Len(Trim(WhichValue)) = 0 Then
            Return "null"
        Else
            Return ("'" & Trim(WhichValue) & "'")
        End If
    End Function

    ''' <summary>
    ''' Chooses a format by trimmed length without checking for digits: "5551234567" gives "(555)
    ''' 123-4567" and "1234567" gives "123-4567". Any other non-blank length is returned untrimmed,
    ''' and blank input returns "".
    ''' </summary>
    Friend Function FixPhone(ByVal Phone As String) As String
        If Len(Trim(Phone)) > 0 Then
            If Len(Trim(Phone)) = 10 Then
                FixPhone = "(" & Left(Trim(Phone), 3) & ") " & Mid(Trim(Phone), 4, 3) & "-" & Right(Trim(Phone), 4)
            ElseIf Len(Trim(Phone)) = 7 Then
                FixPhone = Left(Trim(Phone), 3) & "-" & Right(Trim(Phone), 4)
            Else
                FixPhone = Phone
            End If
        Else
            FixPhone = ""
        End If
    End Function

End Module
