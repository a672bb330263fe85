Imports System
Imports System.Runtime.InteropServices
Public Class SelectTailleForm
    Public PRODID As String
    ''' <summary>
    ''' Stays False on Cancel or zero stock; callers check it to know whether TailleID and
    ''' TailleLibelle hold a choice.
    ''' </summary>
    Public valide As Boolean = False
    Public TailleID As String = ""
    Public TailleLibelle As String = ""
    ''' <summary>
    ''' One handler serves all six buttons; sender is late-bound.
    ''' </summary>
    Private Sub PosButt1_Click(sender As Object, e As EventArgs) Handles PosButt1.Click, PosButt2.Click, PosButt3.Click, PosButt4.Click, PosButt5.Click, PosButt6.Click
        ' A Nothing or empty PRODID makes clicks do nothing.
        If PRODID <> "" Then
            If Double.Parse(sender.GetQte()) = 0 Then
                MsgBox("La quantité de cette taille = 0.0 ", MsgBoxStyle.Critical)
            Else
                TailleID = sender.GetBTNID
                TailleLibelle = sender.GetLibelle

                valide = True
                Close()
            End If
        End If
    End Sub

    Private Sub SelectTailleForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        CHARGER_BTNS(PRODID)
    End Sub
    Private Sub CHARGER_BTNS(ByVal PRODID As String)
        Dim tailles As New DataTable
        tailles = Taille.GetListByPRODID(PRODID)
        Dim but = New Pos_Butt.PosButt
        For Each but In FlowLayoutPanel1.Controls
            but.Initialiser()
        Next
        Dim Libelle As String = ""
        Dim Qte As Double = 0
        Dim img As Image
        but = New Pos_Butt.PosButt
        Dim i As Integer = 1
        For Each but In FlowLayoutPanel1.Controls
            Qte = 0
            Libelle = ""
            ' Button i shows row i-1; rows past six get no button, and unused buttons are hidden.
            If tailles.Rows.Count >= i Then
                Qte = tailles(i - 1)("Qte")
                but.SetValues(tailles(i - 1)("Qte"), tailles(i - 1)("Taille"), 0.0, img, Qte, "", tailles(i - 1)("ID").ToString)
            Else
                but.Visible = False
            End If
            i = i + 1
        Next
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
