Option Explicit On

Imports System.IO
Imports System.Data
Imports System.Xml

''' <summary>
''' Shared store of name/value string pairs for one Mouse Clicker script (.mcs) file, kept apart
''' from ConfigOpt so that ClientConfig.cfg stays open beside it. Initialize must run before any
''' other member.
''' </summary>
Public Class MouseClickerScriptOpt

    Private Shared DSoptions As DataSet
    Private Shared mScriptFileName As String

    Public Shared Sub Initialize(ByVal ScriptFile As String)
        mScriptFileName = ScriptFile
        DSoptions = New DataSet("MouseClickerScript")
        If File.Exists(ScriptFile) Then
            Dim readerSettings As New XmlReaderSettings()
            readerSettings.DtdProcessing = DtdProcessing.Prohibit
            readerSettings.XmlResolver = Nothing
            Using reader As XmlReader = XmlReader.Create(ScriptFile, readerSettings)
                DSoptions.ReadXml(reader)
            End Using
        Else
            Dim ScriptValues As New DataTable("ScriptValues")
            ScriptValues.Columns.Add("OptionName", Type.GetType("System.String"))
            ScriptValues.Columns.Add("OptionValue", Type.GetType("System.String"))
            DSoptions.Tables.Add(ScriptValues)
        End If
    End Sub

    Public Shared Sub Store()
        DSoptions.WriteXml(mScriptFileName)
    End Sub

    ''' <summary>
    ''' A missing or null option reads as "".
    ''' </summary>
    Public Shared Function GetOption(ByVal OptionName As String) As String
        Dim dvwScriptValues As DataView = DSoptions.Tables("ScriptValues").DefaultView
        dvwScriptValues.RowFilter = "OptionName='" & Replace(OptionName, "'", "''") & "'"
        If dvwScriptValues.Count > 0 AndAlso Not IsDBNull(dvwScriptValues(0)("OptionValue")) Then
            Return CType(dvwScriptValues(0)("OptionValue"), String)
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Missing or non-numeric values read as 0.
    ''' </summary>
    Public Shared Function GetOptionInt(ByVal OptionName As String) As Integer
        Dim Value As Integer = 0
        Integer.TryParse(GetOption(OptionName), Value)
        Return Value
    End Function

    ''' <summary>
    ''' Returned as an Integer like ConfigOpt's: True is -1; False, missing or not a Boolean is 0.
    ''' </summary>
    Public Shared Function GetOptionBoolean(ByVal OptionName As String) As Integer
        Dim Value As Boolean = False
        Boolean.TryParse(GetOption(OptionName), Value)
        Return Value
    End Function

    Public Shared Sub SetOption(ByVal OptionName As String, ByVal OptionValue As String)
        Dim dvwScriptValues As DataView = DSoptions.Tables("ScriptValues").DefaultView
        dvwScriptValues.RowFilter = "OptionName='" & Replace(OptionName, "'", "''") & "'"
        If dvwScriptValues.Count > 0 Then
            dvwScriptValues(0)("OptionValue") = OptionValue
        Else
            Dim newRow As DataRow = DSoptions.Tables("ScriptValues").NewRow
            newRow("OptionName") = OptionName
            newRow("OptionValue") = OptionValue
            DSoptions.Tables("ScriptValues").Rows.Add(newRow)
        End If
    End Sub

End Class
