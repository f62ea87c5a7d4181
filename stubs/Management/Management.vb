' Stand-in for the System.Management (WMI) types cHardware calls; no part of System.Management.
' Answers Win32_BaseBoard.SerialNumber and Win32_Processor.ProcessorId from this machine, "" where unreadable.
Imports System.IO
Namespace System.Management
    Public Class SelectQuery
        Public ReadOnly ClassName As String
        Public Sub New(ByVal queryOrClassName As String)
            Dim mwords = queryOrClassName.Trim().Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            Dim mfrom = Array.FindIndex(mwords, Function(w) w.Equals("FROM", StringComparison.OrdinalIgnoreCase))
            ClassName = If(mfrom >= 0 AndAlso mfrom < mwords.Length - 1, mwords(mfrom + 1), queryOrClassName.Trim())
        End Sub
    End Class

    Public Class ManagementObject
        Private ReadOnly mproperties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Friend Sub New(ByVal name As String, ByVal value As Object)
            mproperties(name) = value
        End Sub
        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Return mproperties(propertyName)
            End Get
        End Property
    End Class

    Public Class ManagementObjectCollection
        Inherits List(Of ManagementObject)
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly mquery As SelectQuery
        Public Sub New(ByVal query As SelectQuery)
            mquery = query
        End Sub

        ''' <summary>
        ''' Only Win32_BaseBoard and Win32_Processor give an object in this stub, each holding just
        ''' one property, and any other class gives an empty collection, whereas WMI answers queries
        ''' on any class it provides.
        ''' </summary>
        Public Function [Get]() As ManagementObjectCollection
            Dim mresult As New ManagementObjectCollection
            Select Case mquery.ClassName.ToUpperInvariant()
                Case "WIN32_BASEBOARD" : mresult.Add(New ManagementObject("SerialNumber", read_text("/sys/class/dmi/id/board_serial").Trim()))
                Case "WIN32_PROCESSOR" : mresult.Add(New ManagementObject("ProcessorId", processor_id()))
            End Select
            Return mresult
        End Function

        Private Shared Function read_text(ByVal mpath As String) As String
            Try
                Return File.ReadAllText(mpath)
            Catch ex As Exception
                Return ""
            End Try
        End Function

        ' As Windows gives it: CPUID leaf 1 EDX (feature bits) then EAX (signature), rebuilt from /proc/cpuinfo.
        Private Shared Function processor_id() As String
            Dim mfields As New Dictionary(Of String, String)
            For Each mline In read_text("/proc/cpuinfo").Split(ControlChars.Lf)
                If mline.Trim() = "" Then Exit For
                Dim mat = mline.IndexOf(":"c)
                If mat > 0 Then mfields(mline.Substring(0, mat).Trim()) = mline.Substring(mat + 1).Trim()
            Next
            Dim mnumber = Function(k As String) If(mfields.ContainsKey(k) AndAlso IsNumeric(mfields(k)), CInt(mfields(k)), -1)
            Dim mfamily = mnumber("cpu family"), mmodel = mnumber("model"), mstepping = mnumber("stepping")
            If Not mfields.ContainsKey("flags") OrElse mfamily < 0 OrElse mmodel < 0 OrElse mstepping < 0 Then Return ""
            Dim medx_bits = "fpu vme de pse tsc msr pae mce cx8 apic - sep mtrr pge mca cmov pat pse36 pn clflush - dts acpi mmx fxsr sse sse2 ss ht tm ia64 pbe".Split(" "c)
            Dim mflags = mfields("flags").Split(" "c)
            Dim medx As UInteger = 0
            For mbit = 0 To 31
                If Array.IndexOf(mflags, medx_bits(mbit)) >= 0 Then medx = medx Or (1UI << mbit)
            Next
            Dim mbase = Math.Min(mfamily, 15)
            Dim meax = CUInt(mstepping And 15) Or CUInt((mmodel And 15) << 4) Or CUInt(mbase << 8) Or CUInt((mmodel >> 4) << 16) Or CUInt((mfamily - mbase) << 20)
            Return medx.ToString("X8") & meax.ToString("X8")
        End Function
    End Class
End Namespace
