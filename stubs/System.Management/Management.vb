' Stands in for the framework's System.Management (WMI): answers "SELECT * FROM <class>" from an
' XML repository (WMI_REPOSITORY, else wmi.xml beside this assembly); Win32_Process lists real processes.
Imports System.Text.RegularExpressions
Imports System.Xml

Public Class ManagementObjectSearcher
    Inherits ComponentModel.Component
    Private ReadOnly query As String

    Public Sub New(queryString As String)
        query = queryString
    End Sub

    ''' <summary>
    ''' The scope is ignored in this stub, unlike System.Management, where it names the WMI
    ''' namespace to query.
    ''' </summary>
    Public Sub New(scope As String, queryString As String)
        query = queryString
    End Sub

    Public Function [Get]() As ManagementObjectCollection
        ' Only SELECT * FROM one class is accepted here; System.Management takes any WQL query,
        ' with WHERE clauses or property lists.
        Dim m = Regex.Match(If(query, ""), "^\s*select\s+\*\s+from\s+(\w+)\s*$", RegexOptions.IgnoreCase)
        If Not m.Success Then Throw New ManagementException("Invalid query: " & query)
        Dim cls = m.Groups(1).Value
        Dim result As New List(Of ManagementObject)
        If String.Equals(cls, "Win32_Process", StringComparison.OrdinalIgnoreCase) Then
            For Each p In Process.GetProcesses()
                Dim mo As New ManagementObject
                Try
                    mo.Add("Caption", p.ProcessName)
                    mo.Add("ProcessId", p.Id)
                    mo.Add("PageFileUsage", CInt(p.PrivateMemorySize64 \ 1024))
                    result.Add(mo)
                Catch ex As Exception
                    ' The process ended while being read.
                End Try
            Next
            Return New ManagementObjectCollection(result)
        End If
        Dim path = Environment.GetEnvironmentVariable("WMI_REPOSITORY")
        If String.IsNullOrEmpty(path) Then
            path = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(ManagementObject).Assembly.Location), "wmi.xml")
        End If
        Dim doc As New XmlDocument
        Try
            doc.Load(path)
        Catch ex As Exception
            Throw New ManagementException("Cannot read WMI repository " & path & ": " & ex.Message, ex)
        End Try
        For Each el As XmlElement In doc.DocumentElement.ChildNodes.OfType(Of XmlElement)()
            If String.Equals(el.LocalName, cls, StringComparison.OrdinalIgnoreCase) Then
                Dim mo As New ManagementObject
                For Each a As XmlAttribute In el.Attributes
                    ' Every value is the attribute's string in this stub, while System.Management
                    ' gives each property its CIM type, such as UInt64 for sizes.
                    mo.Add(a.Name, a.Value)
                Next
                result.Add(mo)
            End If
        Next
        Return New ManagementObjectCollection(result)
    End Function
End Class

Public Class ManagementObjectCollection
    Implements IEnumerable, IDisposable
    Private ReadOnly items As List(Of ManagementObject)

    Friend Sub New(list As List(Of ManagementObject))
        items = list
    End Sub

    ' Holds nothing to release.
    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return items.GetEnumerator()
    End Function
End Class

Public Class ManagementObject
    Inherits ComponentModel.Component
    Private ReadOnly props As New List(Of PropertyData)

    Friend Sub Add(name As String, value As Object)
        props.Add(New PropertyData(name, value))
    End Sub

    ''' <summary>
    ''' A property name that is not defined gives Nothing in this stub, unlike System.Management,
    ''' whose indexer throws a ManagementException.
    ''' </summary>
    Default Public ReadOnly Property Item(propertyName As String) As Object
        Get
            For Each p In props
                If String.Equals(p.Name, propertyName, StringComparison.OrdinalIgnoreCase) Then Return p.Value
            Next
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Properties As PropertyDataCollection
        Get
            Return New PropertyDataCollection(props)
        End Get
    End Property
End Class

Public Class PropertyDataCollection
    Implements IEnumerable
    Private ReadOnly items As List(Of PropertyData)

    Friend Sub New(list As List(Of PropertyData))
        items = list
    End Sub

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return items.GetEnumerator()
    End Function
End Class

Public Class PropertyData
    Public ReadOnly Property Name As String
    Public ReadOnly Property Value As Object

    Friend Sub New(name As String, value As Object)
        Me.Name = name
        Me.Value = value
    End Sub
End Class

Public Class ManagementDateTimeConverter
    ' DMTF "yyyyMMddHHmmss.ffffff+UUU" (UUU: minutes from UTC) to the machine's local time.
    Public Shared Function ToDateTime(dmtfDate As String) As DateTime
        Try
            Dim t = DateTime.ParseExact(dmtfDate.Substring(0, 14), "yyyyMMddHHmmss", Globalization.CultureInfo.InvariantCulture)
            t = t.AddTicks(CLng(dmtfDate.Substring(15, 6)) * 10)
            Dim offset = CInt(dmtfDate.Substring(22))
            If dmtfDate(21) = "-"c Then
                offset = -offset
            ElseIf dmtfDate(21) <> "+"c Then
                Throw New FormatException("No sign before the UTC offset.")
            End If
            Return DateTime.SpecifyKind(t.AddMinutes(-offset), DateTimeKind.Utc).ToLocalTime()
        Catch ex As Exception
            Throw New ArgumentOutOfRangeException("dmtfDate", dmtfDate, ex.Message)
        End Try
    End Function
End Class

Public Class ManagementException
    Inherits SystemException

    Public Sub New(message As String)
        MyBase.New(message)
    End Sub

    Public Sub New(message As String, inner As Exception)
        MyBase.New(message, inner)
    End Sub
End Class
