''' <summary>
''' A BindingSource whose AddNew makes the added row the current one, so that the boxes bound to it
''' (and what the code or the user writes in them) go to the new row. Mono's BindingSource leaves the
''' position on the row that was current.
''' </summary>
Public Class myBindingSourceEx
    Inherits BindingSource

    Public Sub New(Container As System.ComponentModel.IContainer)
        MyBase.New(Container)
    End Sub

    Public Overrides Function AddNew() As Object
        ' Mono's Binding drops the formattingEnabled it is made with, so a new row's empty number
        ' box, read back as the row is shown, would throw instead of leaving the number empty.
        For Each BoxBinding As Binding In CurrencyManager.Bindings
            BoxBinding.FormattingEnabled = True
        Next
        AddNew = MyBase.AddNew()
        Position = IndexOf(AddNew)
    End Function
End Class
