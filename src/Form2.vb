''' <summary>
''' Loads the Comuni table into the dataset when the form opens, refills it through a like-style
''' query whenever TextBox1 changes, and can write edited rows back through the table adapter
''' manager.
''' </summary>
Public Class Form2

    Private Sub ComuniBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate and EndEdit commit pending edits to the dataset first, so UpdateAll sees them.
        Me.Validate()
        Me.ComuniBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Comuni_e_bancheDataSet)

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ComuniTableAdapter.Fill(Me.Comuni_e_bancheDataSet.Comuni)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' Runs on every keystroke; query errors show in a message box rather than propagating.
            Me.ComuniTableAdapter.Ricerca_comune_con_Like(Me.Comuni_e_bancheDataSet.Comuni, TextBox1.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()

    End Sub
End Class
