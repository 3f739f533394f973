' Keeps program settings as name/value string pairs in a one-table DataSet held in shared fields,
' loaded from and saved to an XML file. Initialize must run first: it records the file name and
' either reads the file or builds an empty "ConfigValues" table. The Get and Set methods all
' filter the same table's DefaultView by option name. SetOption changes only memory until Store
' writes the whole DataSet back as XML.
Option Explicit On

Imports System.IO
Imports System.Data
Imports System.Xml

Public Class ConfigOpt

    ''' <summary>
    ''' The one DataSet every method reads. It stays Nothing until Initialize, and any call before
    ''' then fails.
    ''' </summary>
    Private Shared DSoptions As DataSet
    Private Shared mConfigFileName As String

    Public Shared ReadOnly Property ConfigFileName() As String
        Get
            Return mConfigFileName
        End Get
    End Property

    Public Shared Sub Initialize(ByVal ConfigFile As String)
        mConfigFileName = ConfigFile
        DSoptions = New DataSet("ConfigOpt")
        If File.Exists(ConfigFile) Then
            Dim readerSettings As New XmlReaderSettings()
            ' With DTDs prohibited and no resolver, ReadXml sees only the file's own content. The
            ' table and columns are inferred from its elements.
            readerSettings.DtdProcessing = DtdProcessing.Prohibit
            readerSettings.XmlResolver = Nothing
            Using reader As XmlReader = XmlReader.Create(ConfigFile, readerSettings)
                DSoptions.ReadXml(reader)
            End Using
        Else
            ' A missing file gives an empty two-column table, so the getters return defaults until
            ' SetOption adds rows.
            Dim ConfigValues As New DataTable("ConfigValues")
            ConfigValues.Columns.Add("OptionName", Type.GetType("System.String"))
            ConfigValues.Columns.Add("OptionValue", Type.GetType("System.String"))
            DSoptions.Tables.Add(ConfigValues)
        End If
    End Sub


    Public Shared Sub Store()
        Store(mConfigFileName)
    End Sub

    Public Shared Sub Store(ByVal ConfigFile As String)
        ' Storing under a new name also retargets later parameterless Store calls to that file.
        mConfigFileName = ConfigFile
        DSoptions.WriteXml(ConfigFile)
    End Sub

    Public Shared Function GetOption(ByVal OptionName As String) As String
        Dim dvwConfigValues As DataView = DSoptions.Tables("ConfigValues").DefaultView
        ' Single quotes are doubled for the filter expression, so O'Neil becomes 'O''Neil'. Each
        ' call resets the shared DefaultView's filter.
        dvwConfigValues.RowFilter = "OptionName='" & Replace(OptionName, "'", "''") & "'"
        Dim Value As String

        If dvwConfigValues.Count > 0 Then
            Try
                ' A DBNull value throws InvalidCastException here and is read as "". When names
                ' repeat, the first matching row wins.
                Value = CType(dvwConfigValues(0)("OptionValue"), String)
            Catch exCast As InvalidCastException
                Value = ""
            Catch exFormat As FormatException
                Value = ""
            End Try
        Else
            Return ""
        End If
        Return Value
    End Function

    Public Shared Function GetOptionInt(ByVal OptionName As String) As Integer
        Dim dvwConfigValues As DataView = DSoptions.Tables("ConfigValues").DefaultView
        dvwConfigValues.RowFilter = "OptionName='" & Replace(OptionName, "'", "''") & "'"
        Dim Value As Integer

        If dvwConfigValues.Count > 0 Then
            Try
                ' For example, "12" gives 12, while "abc" or "99999999999" give 0.
                Value = Integer.Parse(CType(dvwConfigValues(0)("OptionValue"), String))
            Catch exCast As InvalidCastException
                ' Missing, null, non-numeric or out-of-range values all read as 0.
                Value = 0
            Catch exFormat As FormatException
                Value = 0
            Catch exOverflow As OverflowException
                Value = 0
            End Try
        Else
            Return 0
        End If
        Return Value
    End Function

    Public Shared Function GetOptionBoolean(ByVal OptionName As String) As Integer
        Dim dvwConfigValues As DataView = DSoptions.Tables("ConfigValues").DefaultView
        dvwConfigValues.RowFilter = "OptionName='" & Replace(OptionName, "'", "''") & "'"
        Dim Value As Integer

        If dvwConfigValues.Count > 0 Then
            Try
                ' The Boolean result is stored as an Integer: "True" (any case, surrounding spaces
                ' ignored) becomes -1 and "False" becomes 0. Unparsable text also gives 0.
                Value = Boolean.Parse(CType(dvwConfigValues(0)("OptionValue"), String))
            Catch exCast As InvalidCastException
                Value = 0
            Catch exFormat As FormatException
                Value = 0
            End Try
        Else
            Return 0
        End If
        Return Value
    End Function

    ''' <summary>
    ''' Updates the first row whose name matches, or appends a new row when none does, so the name
    ''' stays unique when it is set only through this method.
    ''' </summary>
    Public Shared Sub SetOption(ByVal OptionName As String, ByVal OptionValue As String)
        Dim dvwConfigValues As DataView = DSoptions.Tables("ConfigValues").DefaultView
        dvwConfigValues.RowFilter = "OptionName='" & Replace(OptionName, "'", "''") & "'"

        If dvwConfigValues.Count > 0 Then
            dvwConfigValues(0)("OptionValue") = OptionValue
        Else
            Dim newRow As DataRow = DSoptions.Tables("ConfigValues").NewRow
            newRow("OptionName") = OptionName
            newRow("OptionValue") = OptionValue

            DSoptions.Tables("ConfigValues").Rows.Add(newRow)
        End If
    End Sub

End Class
