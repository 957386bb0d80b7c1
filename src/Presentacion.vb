''' <summary>
''' Splash form that counts upward on a worker thread and shows each value in Label1. When the count
''' ends, it hides itself and shows Form1.
''' </summary>
Public Class Presentacion

    Public Sub Cargalo()

        Try

            For i = 0 To 1000000

                ' Cargalo runs off the UI thread, so the label update is marshalled through
                ' Invoke.
                Me.Invoke(Sub(Cuenta As String) Me.Label1.Text = Cuenta, i.ToString)

                System.Threading.Thread.Sleep(5)

            Next

            Me.Invoke(Sub()
                          Me.Hide()
                          Form1.Show()
                      End Sub)

        Catch ex As Exception

        End Try


    End Sub
    Private Sub Presentacion_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.CenterToScreen()

        Dim Hilo As New System.Threading.Thread(AddressOf Cargalo)

        ' As a background thread, it does not keep the process alive once the forms close.
        Hilo.IsBackground = True
        Hilo.Start()

    End Sub

End Class
