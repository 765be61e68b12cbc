''' <summary>
''' Declares two memory functions from CoreDll.dll and the MEMORYSTATUS layout that
''' GlobalMemoryStatus fills. MEMORYSTATUS is a class, so it is passed by reference, and dwLength is
''' preset to its own marshaled size. GetSystemMemoryDivision returns store pages, RAM pages and
''' page size through its ByRef integers.
''' </summary>
Public Class MemoryStatus
    Declare Sub GlobalMemoryStatus Lib "CoreDll.dll" _
        (ByVal lpBuffer As MEMORYSTATUS)

    Declare Function GetSystemMemoryDivision Lib "CoreDll.dll" _
        (ByRef lpdwStorePages As Integer, _
         ByRef lpdwRamPages As Integer, _
         ByRef lpdwPageSize As Integer) As Integer

    <System.Runtime.InteropServices.StructLayout(System.Runtime.InteropServices.LayoutKind.Sequential)> _
    Public Class MEMORYSTATUS
        Public dwLength As Integer = _
            System.Runtime.InteropServices.Marshal.SizeOf(Me)
        Public dwMemoryLoad As Integer
        Public dwTotalPhys As Integer
        Public dwAvailPhys As Integer
        Public dwTotalPageFile As Integer
        Public dwAvailPageFile As Integer
        Public dwTotalVirtual As Integer
        Public dwAvailVirtual As Integer
    End Class
End Class
