''' <summary>
''' Shows a DataTable in a grid that fills the form
''' </summary>
Public Class frmData

    ''' <summary>
    ''' When False the grid is read-only and offers no new or deleted rows.
    ''' </summary>
    Public WriteOnly Property allowRowEdit() As Boolean
        Set(ByVal value As Boolean)
            DataGridView1.ReadOnly = Not value
            DataGridView1.AllowUserToAddRows = value
            DataGridView1.AllowUserToDeleteRows = value
        End Set
    End Property

End Class
