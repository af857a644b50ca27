''' <summary>
''' The list of open screens that Common's FormLoaded, AddForm and RemoveForm keep, one entry per
''' form Name.
''' </summary>
Public Class ManageForms

    Public Class Forms
        Inherits System.Collections.Generic.List(Of SingleForm)
    End Class

    Public Class SingleForm
        Public FormName As String
    End Class

End Class
