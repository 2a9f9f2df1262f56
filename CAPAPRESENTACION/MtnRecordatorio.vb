''' <summary>
''' Reminders: the date, title and text are saved with VEN_REGISTROS_RECOR (option 1) and the list
''' shows the saved ones (VEN_LISTADOS option 52, read through VEN_LISTAR_LISTVIEW).
''' </summary>
Public Class MtnRecordatorio

    Private Sub MtnRecordatorio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Listar_Recordatorios()
    End Sub

    Public Sub Listar_Recordatorios()
        ' The option and search text are set on every call because Principal2.objentidade is
        ' shared with the other screens and may still hold their values.
        Principal2.objentidade.OpcionListado = 52
        Principal2.objentidade.Buscar = ""
        ' Clearing first keeps each refresh from duplicating rows.
        ListView1.Items.Clear()
        For Each r As CAPA_ENTIDAD.Ventas In Principal2.objnegocio.VEN_LISTAR_LISTVIEW(Principal2.objentidade)
            Dim item As New ListViewItem(r.lis1)
            item.SubItems.Add(r.lis2)
            item.SubItems.Add(r.lis3)
            ListView1.Items.Add(item)
        Next
    End Sub

    ''' <summary>
    ''' Keeps only the date part of the picker and the trimmed texts; the title being non-empty is
    ''' checked by Button1_Click, not here. The boxes are then cleared and the list reloaded, so the
    ''' new reminder shows at once.
    ''' </summary>
    Public Sub Guardar_Recordatorio()
        Principal2.objentidade.OpcionRegistro = 1
        Principal2.objentidade.fechare = DateTimePicker1.Value.Date
        Principal2.objentidade.datop2 = TextBox1.Text.Trim
        Principal2.objentidade.datop4 = TextBox2.Text.Trim
        Principal2.objnegocio.VEN_REGISTRO_RECOR(Principal2.objentidade)
        TextBox1.Text = ""
        TextBox2.Text = ""
        Listar_Recordatorios()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Only the title is required; the reminder text may be empty.
        If TextBox1.Text.Trim = "" Then
            MsgBox("INGRESE EL TITULO DEL RECORDATORIO", MsgBoxStyle.Exclamation, "RECORDATORIO")
            TextBox1.Focus()
            Exit Sub
        End If
        Guardar_Recordatorio()
        MsgBox("RECORDATORIO GUARDADO", MsgBoxStyle.Information, "RECORDATORIO")
    End Sub

    Private Sub MtnRecordatorio_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyData
            Case Keys.Escape
                Me.Close()
                Me.Dispose()
        End Select
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
