''' <summary>
''' Shows the policy number and company from the row currently selected in Tabulato_Titoli's grid,
''' then loads a policy PDF and an identity-card PDF from the "pdf" folder under the current
''' directory. The fields read grid cells 5, 0 and 6 when the form is created, so the grid needs a
''' current row by then. On load, the policy type and company choose the policy file, and Label16 or
''' Label17 appears when its file is missing.
''' </summary>
Public Class PDF

    ''' <summary>
    ''' These values are captured once at construction, so later selection changes in the grid do
    ''' not update them.
    ''' </summary>
    Private numero_di_polizza As String = Tabulato_Titoli.DataGridView1.CurrentRow.Cells(5).Value
    Private compagnia As String = Tabulato_Titoli.DataGridView1.CurrentRow.Cells(0).Value
    Private tipo_polizza As String = Tabulato_Titoli.DataGridView1.CurrentRow.Cells(6).Value
    Private Sub PDF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label1.Text = "N. Polizza: " & numero_di_polizza
        Label2.Text = "Compagnia: " & compagnia
        ' Any type other than "Fabbricato(i)" picks the file by company; a company outside the
        ' three listed sets no source and leaves Label16 unchanged.
        If Not tipo_polizza = "Fabbricato(i)" Then
            If compagnia = "RDI" Then
                If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory + "\pdf\RDI_assicurazioni.pdf") Then
                    PolizzaPDF.src = My.Computer.FileSystem.CurrentDirectory + "\pdf\RDI_assicurazioni.pdf"
                    Label16.Visible = False
                Else
                    Label16.Visible = True
                End If

            ElseIf compagnia = "ARIX" Then
                If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory + "\pdf\ARIX_assicurazioni.pdf") Then
                    PolizzaPDF.src = My.Computer.FileSystem.CurrentDirectory + "\pdf\ARIX_assicurazioni.pdf"
                    Label16.Visible = False
                Else
                    Label16.Visible = True
                End If

            ElseIf compagnia = "Nuova" Then
                If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory + "\pdf\Nuova_assicurazioni.pdf") Then
                    PolizzaPDF.src = My.Computer.FileSystem.CurrentDirectory + "\pdf\Nuova_assicurazioni.pdf"
                    Label16.Visible = False
                Else
                    Label16.Visible = True
                End If
            End If
        Else
            ' Building policies use the RDI building file whatever the company.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory + "\pdf\RDI_Fabbricato.pdf") Then
                PolizzaPDF.src = My.Computer.FileSystem.CurrentDirectory + "\pdf\RDI_Fabbricato.pdf"
                Label16.Visible = False
            Else
                Label16.Visible = True
            End If
        End If

        ' Checked independently of the policy file, so both, one or neither warning label may
        ' show.
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory + "\pdf\carta identity.pdf") Then
            IdentityPDF.src = My.Computer.FileSystem.CurrentDirectory + "\pdf\carta identity.pdf"
            Label17.Visible = False
        Else
            Label17.Visible = True
        End If
    End Sub
End Class
