' Stand-in for the DataGridViewAutoFilter sample library (the MSDN "auto-filter" column whose
' header offers a drop-down list of the column's values). Here the column is a plain
' DataGridViewTextBoxColumn: it shows and sorts its values like any text column, with no filter
' drop-down.
Namespace DataGridViewAutoFilter

    Public Class DataGridViewAutoFilterTextBoxColumn
        Inherits System.Windows.Forms.DataGridViewTextBoxColumn

        Public Sub New()
            MyBase.New()
        End Sub

    End Class

End Namespace
