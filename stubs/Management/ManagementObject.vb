' Stand-in for System.Management (WMI), written for this project: the WMI classes billing1 calls.
' ManagementObject("win32_logicaldisk.deviceid=""C:""") + Get + ("VolumeSerialNumber");
' ManagementObjectSearcher("SELECT ... FROM Win32_PhysicalMedia" / "Win32_Processor") + Get, walked with
' For Each or the collection's enumerator, each object read with ("SerialNumber") / ("ProcessorId").
' The values come from Linux (LinuxMachine.vb). Any other path, class or property fails, as WMI would.
Namespace System.Management

    Public Class ManagementObject
        Private ReadOnly path As String
        Private props As Dictionary(Of String, Object)

        Public Sub New(path As String)
            Me.path = path
        End Sub

        Friend Sub New(name As String, value As Object)
            props = New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase) From {{name, value}}
        End Sub

        ' Binds the object its path names. The only one the program names is the logical disk C:, which
        ' on Linux is the root filesystem.
        Public Sub [Get]()
            If props IsNot Nothing Then Return
            Dim m = Regex.Match(path, "^\s*win32_logicaldisk\.deviceid\s*=\s*""C:""\s*$", RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New ArgumentException("Not found: " & path)
            props = New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase) From {
                {"VolumeSerialNumber", LinuxMachine.VolumeSerial()}}
        End Sub

        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                [Get]()
                Dim value As Object = Nothing
                If Not props.TryGetValue(propertyName, value) Then Throw New ArgumentException("Not found: " & propertyName)
                Return value
            End Get
        End Property
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly query As String

        Public Sub New(queryString As String)
            query = queryString
        End Sub

        ' One object per answer; none when Linux tells nothing (the program then writes "-").
        Public Function [Get]() As ManagementObjectCollection
            Dim m = Regex.Match(query, "\bFROM\s+(\w+)", RegexOptions.IgnoreCase)
            Dim name As String, value As String
            Select Case m.Groups(1).Value.ToLowerInvariant()
                Case "win32_physicalmedia"
                    name = "SerialNumber" : value = LinuxMachine.DiskSerial()
                Case "win32_processor"
                    name = "ProcessorId" : value = LinuxMachine.ProcessorId()
                Case Else
                    Throw New ArgumentException("Invalid class: " & query)
            End Select
            Dim items As New List(Of ManagementObject)
            If Not String.IsNullOrEmpty(value) Then items.Add(New ManagementObject(name, value))
            Return New ManagementObjectCollection(items)
        End Function
    End Class

    Public Class ManagementObjectCollection
        Private ReadOnly items As List(Of ManagementObject)

        Friend Sub New(items As List(Of ManagementObject))
            Me.items = items
        End Sub

        Public Function GetEnumerator() As ManagementObjectEnumerator
            Return New ManagementObjectEnumerator(items)
        End Function

        Public Class ManagementObjectEnumerator
            Implements IDisposable

            Private ReadOnly items As List(Of ManagementObject)
            Private index As Integer = -1

            Friend Sub New(items As List(Of ManagementObject))
                Me.items = items
            End Sub

            Public Function MoveNext() As Boolean
                index += 1
                Return index < items.Count
            End Function

            Public ReadOnly Property Current As ManagementObject
                Get
                    Return items(index)
                End Get
            End Property

            ' Nothing is held open.
            Public Sub Dispose() Implements IDisposable.Dispose
            End Sub
        End Class
    End Class

End Namespace
