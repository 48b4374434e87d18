Imports System.Reflection

''' <summary>
''' Responde aos diálogos modais que um clique em Form1 abre: no seletor de pasta clica OK,
''' e cada MessageBox é anotado ("título: texto") e fechado. Criar antes do clique.
''' </summary>
Friend Class Dialogos
    Implements IDisposable

    Public ReadOnly Caixas As New List(Of String)
    Private WithEvents Relogio As New Timer With {.Interval = 50}

    Public Sub New()
        Relogio.Start()
    End Sub

    Private Sub Relogio_Tick(sender As Object, e As EventArgs) Handles Relogio.Tick
        For Each janela As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If TypeOf janela Is Form1 Then Continue For
            ' MessageBox do Mono guarda o texto no campo msgbox_text; o seletor de pasta não o tem.
            Dim texto = janela.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If texto IsNot Nothing Then
                Caixas.Add(janela.Text & ": " & texto.GetValue(janela))
                janela.Close()
            Else
                janela.AcceptButton.PerformClick()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Relogio.Dispose()
    End Sub
End Class
