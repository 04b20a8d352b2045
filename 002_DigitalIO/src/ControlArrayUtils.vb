Public Class ControlArrayUtils

    ''' <summary>
    ''' Gathers the controls in container named prefix &amp; N &amp; suffix into an array of their own
    ''' type, with element N holding the control numbered N. Numbers no control has stay Nothing.
    ''' </summary>
    Public Shared Function getControlArray(ByVal container As Control, ByVal prefix As String, ByVal suffix As String) As Control()
        Dim found As New Dictionary(Of Integer, Control)
        Dim wNum As Integer
        Dim result As Control()

        For Each ctl As Control In container.Controls
            If ctl.Name.Length > prefix.Length + suffix.Length AndAlso ctl.Name.StartsWith(prefix) AndAlso ctl.Name.EndsWith(suffix) AndAlso
                Integer.TryParse(ctl.Name.Substring(prefix.Length, ctl.Name.Length - prefix.Length - suffix.Length), wNum) Then
                found(wNum) = ctl
            End If
        Next ctl

        result = Array.CreateInstance(found.Values.First.GetType, found.Keys.Max + 1)
        For Each entry As KeyValuePair(Of Integer, Control) In found
            result(entry.Key) = entry.Value
        Next entry

        Return result
    End Function

End Class
