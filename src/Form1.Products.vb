''' <summary>
''' The product pickers.
''' </summary>
Partial Public Class Form1

    ''' <summary>
    ''' Reloads the products (GetProducts) into the pickers CB_ProductEdit, CB_ProductCopy and
    ''' CB_Products: item i is products row i, shown by its part number (column 1).
    ''' </summary>
    Public Sub LoadProduct()
        GetProducts()
        For Each cb As ComboBox In {CB_ProductEdit, CB_ProductCopy, CB_Products}
            cb.Items.Clear()
            For i As Integer = 0 To products.GetUpperBound(0) - 1
                cb.Items.Add(products(i, 1))
            Next
        Next
    End Sub
End Class
