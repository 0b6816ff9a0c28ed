Option Strict On
Option Explicit On
Public Class Form1Tests
    Private Const Numbers As String = "0.01,0.1,0.5,1,5,10,50,100,250,500,750,1000,3000,5000,10000,15000,20000,35000,50000,75000,100000,250000"

    ' Shows a new Form1 as the program does, so that its Load deals the values, and reads the board.
    Private Shared Function LoadBoard() As String()
        Using Board As New Form1()
            Board.Show()
            Dim Texts(Board.btn.Count() - 1) As String
            For J As Short = 0 To CShort(Texts.Length - 1)
                Texts(J) = Board.btn.Item(J).Text
            Next J
            Return Texts
        End Using
    End Function

    <Fact>
    Public Sub LoadDealsEachValueOnceOnTheBoard()
        Dim Texts As String() = LoadBoard()
        Array.Sort(Texts)
        Dim Values As String() = Numbers.Split(","c)
        Array.Sort(Values)
        Assert.Equal(Values, Texts)
    End Sub

    <Fact>
    Public Sub LoadGivesTheEndValuesTheirShareOfTheFirstButton()
        ' Fair: 0.01 and 250000 together take button 0 in 2 loads of 22; half odds at the ends
        ' give 2 in 42. The bound lies midway.
        Const Loads As Integer = 3000
        Dim Hits As Integer = 0
        For L As Integer = 1 To Loads
            Dim First As String = LoadBoard()(0)
            If First = "0.01" OrElse First = "250000" Then Hits += 1
        Next L
        Assert.InRange(Hits, CInt(Loads * (1 / 22 + 1 / 42)), Loads)
    End Sub
End Class
