Option Strict Off
Option Explicit On
Friend Class Form1
    Inherits System.Windows.Forms.Form
    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Const Numbers As String = "0.01,0.1,0.5,1,5,10,50,100,250,500,750,1000,3000,5000,10000,15000,20000,35000,50000,75000,100000,250000"
        'sets one number to each (unique) button.  These are the only numbers to show
        Dim Nums() As String
        Dim Rand As Short
        Dim J As Integer
        Nums = Split(Numbers, ",")
        Randomize()
        Rand = Int(Rnd(1) * 22) '0 to 21, must be <22
        For J = 0 To btn.Count() - 1

            ' Redraws until no button shows this value, so more buttons than values would loop
            ' forever.
            While CheckCaption(Nums(Rand))

                Rand = Int(Rnd(1) * 22) '0 to 21, must be <22

            End While
            btn.Item(J).Text = Nums(Rand)

        Next J

    End Sub

    'check if number, or text, is already assigned to a button
    Private Function CheckCaption(ByRef sNumber As String) As Boolean
        Dim Loopvar As Object
        CheckCaption = False
        For Loopvar = 0 To btn.Count() - 1

            If btn.Item(Loopvar).Text = sNumber Then CheckCaption = True

        Next Loopvar

    End Function
End Class
