''' <summary>
''' Holds one public Object field that any code in the program can reach.
''' </summary>
Module Module1

    ''' <summary>
    ''' Declared as Object, so member calls on it are late-bound; it holds Nothing until assigned.
    ''' </summary>
    Public RTFrefer As Object
End Module
