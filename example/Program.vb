''' <summary>
''' Prints each eBundeslaender member as its integer value followed by its Description attribute
''' text, one line per member.
''' </summary>
Module Program
    Sub Main()
        For Each state As Enums.eBundeslaender In [Enum].GetValues(GetType(Enums.eBundeslaender))
            Dim description = GetType(Enums.eBundeslaender).GetField(state.ToString()).GetCustomAttribute(Of DescriptionAttribute)().Description
            Console.WriteLine($"{CInt(state)} {description}")
        Next
    End Sub
End Module
