''' <summary>
''' Registers a COM-visible class under fixed class, interface and events GUIDs, and reports a
''' hard-coded version string to COM callers.
''' </summary>
<ComClass("575A6542-989F-4333-B912-F2F053449F91", "62FCF854-BC84-42FE-9B78-30C385B008E6", "B8F44ADC-AF9D-4904-9183-64BF6BE91584")>
Public Class FenbeNorComInfo
    ''' <summary>
    ''' These three values repeat the GUIDs in the ComClass attribute above, so keep both in step
    ''' when either changes.
    ''' </summary>
    Public Const ClassId As String = "575A6542-989F-4333-B912-F2F053449F91"
    Public Const InterfaceId As String = "62FCF854-BC84-42FE-9B78-30C385B008E6"
    Public Const EventsId As String = "B8F44ADC-AF9D-4904-9183-64BF6BE91584"

    ''' <summary>
    ''' Returns a fixed literal that must be edited by hand; it is not read from the assembly's
    ''' version.
    ''' </summary>
    Public Function GetVersion() As String
        Return "1.0.0.6"
    End Function

End Class
