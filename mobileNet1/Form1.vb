''' <summary>
''' When the form loads, it fills the dataset's Categories table through its table adapter, but only
''' if IsRunTime returns true.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If NorthwindDataSetUtil.DesignerUtil.IsRunTime() Then Me.CategoriesTableAdapter.Fill(Me.NorthwindDataSet.Categories)

    End Sub
End Class
