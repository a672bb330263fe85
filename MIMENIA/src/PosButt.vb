Namespace Global.Pos_Butt
    ''' <summary>
    ''' Bouton produit des écrans tactiles : libellé, prix, stock et image d'un produit favori.
    ''' Le contenu est dessiné, un clic n'importe où sur le bouton lève donc son Click.
    ''' </summary>
    Public Class PosButt
        ''' <summary>
        ''' These values are set only through SetValues and read back through the Get functions.
        ''' </summary>
        Private PRODID As String = "", Libelle As String = "", FAVID As String = "", BTNID As String = ""
        Private Prix As Double = 0, Stock As Double = 0
        Private Img As Image

        ''' <summary>
        ''' Clears every value and the image, so the button paints blank.
        ''' </summary>
        Public Sub Initialiser()
            SetValues("", "", 0, Nothing, 0, "", "")
        End Sub

        Public Sub SetValues(PRODID As String, Libelle As String, Prix As Double, Img As Image, Stock As Double, FAVID As String, BTNID As String)
            Me.PRODID = PRODID : Me.Libelle = Libelle : Me.Prix = Prix : Me.Img = Img
            Me.Stock = Stock : Me.FAVID = FAVID : Me.BTNID = BTNID
            ' Invalidate makes the new values appear on the next paint.
            Invalidate()
        End Sub

        Public Function GetPROID() As String
            Return PRODID
        End Function
        Public Function GetLibelle() As String
            Return Libelle
        End Function
        Public Function GetFAVID() As String
            Return FAVID
        End Function
        Public Function GetBTNID() As String
            Return BTNID
        End Function
        Public Function GetQte() As String
            Return Stock.ToString()
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim r As Rectangle = ClientRectangle
            If Img IsNot Nothing Then
                ' The image is scaled by the smaller ratio to keep its proportions. For example, a
                ' 200×100 client with a 50×50 image gives k = 2, so the image is drawn at 100×100
                ' at (50, 0).
                Dim k As Double = Math.Min(r.Width / Img.Width, r.Height / Img.Height)
                Dim w As Integer = CInt(Img.Width * k), h As Integer = CInt(Img.Height * k)
                e.Graphics.DrawImage(Img, (r.Width - w) \ 2, (r.Height - h) \ 2, w, h)
            End If
            ' Without a label, only the image is drawn, even if a PRODID is set.
            If Libelle = "" Then Return
            Using f As New Font(Font, FontStyle.Bold)
                ' The label uses the top half, bold, wrapped and centred. The Using block disposes
                ' of the bold font.
                TextRenderer.DrawText(e.Graphics, Libelle, f, New Rectangle(2, 2, r.Width - 4, r.Height \ 2), ForeColor, TextFormatFlags.WordBreak Or TextFormatFlags.HorizontalCenter)
            End Using
            ' Price, with two decimals, and stock appear only for a button holding a product. They
            ' sit at the bottom right of the lower half.
            If PRODID <> "" Then
                TextRenderer.DrawText(e.Graphics, Format(Prix, "# ##0.00") & vbCrLf & "Stock : " & Stock, Font, New Rectangle(2, r.Height \ 2, r.Width - 4, r.Height \ 2 - 2), ForeColor, TextFormatFlags.Bottom Or TextFormatFlags.Right)
            End If
        End Sub
    End Class
End Namespace
