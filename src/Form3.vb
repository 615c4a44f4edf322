''' <summary>
''' Loads the Comuni table on open, refills it from Ricerca_senza_like whenever TextBox1 changes,
''' and writes edits back through TableAdapterManager in the save handler.
''' </summary>
Public Class Form3

    Private Sub ComuniBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Commits any pending edit into the dataset first, so UpdateAll also sends the last
        ' changed row.
        Me.Validate()
        Me.ComuniBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Comuni_e_bancheDataSet)

    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ComuniTableAdapter.Fill(Me.Comuni_e_bancheDataSet.Comuni)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' Refills Comuni with the query result for the current text; any error only shows its
            ' message.
            Me.ComuniTableAdapter.Ricerca_senza_like(Me.Comuni_e_bancheDataSet.Comuni, Me.TextBox1.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
