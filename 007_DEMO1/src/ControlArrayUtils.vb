Module ControlArrayUtils
    ''' <summary>
    ''' Returns the controls named prefix + number + suffix, wherever they sit on the form, as an
    ''' array of their own type with each control at the index of its number (DI1 at 1).
    ''' </summary>
    Public Function getControlArray(ByVal frm As Form, ByVal prefix As String, ByVal suffix As String) As Control()
        Dim found As New SortedList(Of Integer, Control)
        Dim pending As New Stack(Of Control)
        pending.Push(frm)
        While pending.Count > 0
            For Each c As Control In pending.Pop().Controls
                pending.Push(c)
                Dim number As Integer
                If c.Name.Length > prefix.Length + suffix.Length AndAlso c.Name.StartsWith(prefix) AndAlso c.Name.EndsWith(suffix) AndAlso
                   Integer.TryParse(c.Name.Substring(prefix.Length, c.Name.Length - prefix.Length - suffix.Length), number) Then
                    found(number) = c
                End If
            Next
        End While
        If found.Count = 0 Then Return New Control() {}
        Dim result As Control() = CType(Array.CreateInstance(found.Values(0).GetType(), found.Keys(found.Count - 1) + 1), Control())
        For Each pair As KeyValuePair(Of Integer, Control) In found
            result(pair.Key) = pair.Value
        Next
        Return result
    End Function
End Module
