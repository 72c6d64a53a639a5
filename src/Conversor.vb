Public Module Conversor

    ''' <summary>
    ''' Writes each UTF-8 byte of the text as 8 binary digits, joined by the separator.
    ''' </summary>
    Public Function StringToBinary(text As String, separator As String) As String
        Return String.Join(separator, Encoding.UTF8.GetBytes(text).Select(Function(b) Convert.ToString(b, 2).PadLeft(8, "0"c)))
    End Function

    ''' <summary>
    ''' Reads whitespace-separated groups of binary digits, one byte each, as UTF-8 text.
    ''' </summary>
    Public Function BinaryToString(binary As String) As String
        Dim groups = binary.Split(DirectCast(Nothing, Char()), StringSplitOptions.RemoveEmptyEntries)
        Return Encoding.UTF8.GetString(groups.Select(Function(g) Convert.ToByte(g, 2)).ToArray())
    End Function
End Module
