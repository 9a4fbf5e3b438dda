' Hides the ID and LENGTH columns of the given DataGridView and shows DESCRIPCION and TAMANO under
' Spanish headers. All four must be present, since a missing name gives Nothing and the assignment
' throws.
Imports System
Imports SD = System.Drawing

Imports cc = NetComponentes
Imports Microsoft.VisualBasic.CompilerServices
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.xml
Public Class cseUnirPdf

    Protected Friend Sub pdmColumnas(ByVal oDataGridView As System.Windows.Forms.DataGridView)

        With oDataGridView

            .Columns("ID").Visible = False
            .Columns("LENGTH").Visible = False

            .Columns("DESCRIPCION").HeaderText = "Descripción"
            .Columns("TAMANO").HeaderText = "Tamaño"

        End With

    End Sub

End Class
