Public Class Form1
    ''' <summary>
    ''' Each text box is converted to Double with the current culture's decimal separator. Empty or
    ''' non-numeric input shows a message, and no result is written.
    ''' </summary>
    Private Sub Hesapla_Click(sender As Object, e As EventArgs) Handles Hesapla.Click
        'HESAPLAR
        Dim Density, Density1, Density2, Density3, Density4, Density5, Density6, Kilogram_Price, Diameter, Width_1, Width_2, Height, Volume, Outer_Diameter, Wall_Thickness, pipe_height, Piece_Price As Double
        On Error GoTo GecersizDeger
        ' If no profile is selected, no branch runs and the result boxes keep their old values.
        If dolu_rdb.Checked = True Then
            If malzemelistesi_cmb.Text = "" Then
                Density = 0
            ElseIf malzemelistesi_cmb.Text = "Çelik" Then
                Density = 7.87
            ElseIf malzemelistesi_cmb.Text = "Bakır" Then
                Density1 = 8.02
            ElseIf malzemelistesi_cmb.Text = "Alüminyum" Then
                Density2 = 2.7
            ElseIf malzemelistesi_cmb.Text = "Titanyum" Then
                Density3 = 4.506
            ElseIf malzemelistesi_cmb.Text = "Kadmiyum" Then
                Density4 = 6.98
            ElseIf malzemelistesi_cmb.Text = "Pirinç" Then
                Density5 = 2.4
            End If

            Diameter = cap_txt.Text
            Density6 = yogunluk_txt.Text
            Height = l_txt.Text
            Kilogram_Price = tl_txt.Text

            ' Diameter is in mm and length in cm, and 1 mm²·cm is 1e-8 m³. For example, d=20 and
            ' L=100 give π·100·100·1e-8 ≈ 3.14e-4 m³.
            Volume = Math.PI * (Diameter / 2) ^ 2 * Height * 0.00000001 '(Hacim tl /m3 ile bulunuyor.)
            ' The Double is shown unrounded.
            hacim_txt.Text = Volume
            ' Price is the mass in kg (m³ × yogunluk_txt in g/cm³ × 1000) times tl_txt, the kilogram price. The combo
            ' choice does not enter this product.
            Piece_Price = Volume * Kilogram_Price * Density6 * 1000
            fiyat_txt.Text = Piece_Price

        ElseIf dairesel_rdb.Checked = True Then
            Outer_Diameter = cap_txt.Text
            pipe_height = l_txt.Text
            Density6 = yogunluk_txt.Text
            Kilogram_Price = tl_txt.Text
            Wall_Thickness = s_txt.Text
            Volume = Math.PI * ((Outer_Diameter / 2) ^ 2 - ((Outer_Diameter - (2 * (Wall_Thickness))) / 2) ^ 2) * pipe_height * 0.00000001
            hacim_txt.Text = Volume
            Piece_Price = Volume * Kilogram_Price * Density6 * 1000
            fiyat_txt.Text = Piece_Price

        ElseIf dikdortgen_rdb.Checked = True Then
            Width_1 = a_txt.Text
            Width_2 = b_txt.Text
            Height = l_txt.Text
            Density6 = yogunluk_txt.Text
            Kilogram_Price = tl_txt.Text
            Wall_Thickness = s_txt.Text
            ' For example, a=40 mm, b=20 mm, s=2 mm and L=100 cm give (800-576)·100·1e-8 = 2.24e-4 m³.
            Volume = (Width_1 * Width_2 - (Width_1 - (2 * (Wall_Thickness))) * (Width_2 - (2 * (Wall_Thickness)))) * Height * 0.00000001
            hacim_txt.Text = Volume
            Piece_Price = Volume * Kilogram_Price * Density6 * 1000
            fiyat_txt.Text = Piece_Price

        ElseIf kare_rdb.Checked = True Then
            Dim Width As Double
            Width = a_txt.Text
            Height = l_txt.Text
            Kilogram_Price = tl_txt.Text
            Density6 = yogunluk_txt.Text
            Wall_Thickness = s_txt.Text
            ' For example, a=30 mm, s=2 mm and L=100 cm give (900-676)·100·1e-8 = 2.24e-4 m³.
            Volume = (Width ^ 2 - (Width - (Wall_Thickness * 2)) ^ 2) * Height * 0.00000001
            hacim_txt.Text = Volume
            Piece_Price = Volume * Kilogram_Price * Density6 * 1000
            fiyat_txt.Text = Piece_Price

        ElseIf altıgen_rdb.Checked = True Then
            Dim Width As Double
            Density6 = yogunluk_txt.Text
            Width = a_txt.Text
            Height = l_txt.Text
            Kilogram_Price = tl_txt.Text
            ' (√3/2)·a² is the area of a hexagon whose across-flats width is a. For example, a=20
            ' and L=100 give 346.4·100·1e-8 ≈ 3.46e-4 m³.
            Volume = (((Math.Sqrt(3) / 2)) * (Width ^ 2) * Height) * 1.0E-08
            hacim_txt.Text = Volume
            Piece_Price = Volume * Kilogram_Price * Density6 * 1000
            fiyat_txt.Text = Piece_Price

        End If
        Exit Sub

GecersizDeger:
        MsgBox("Lütfen değerleri sayı olarak giriniz.")
    End Sub

    ''' <summary>
    ''' Clears only the text boxes. The profile choice, material and picture stay as they are.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'TEMİZLEME İŞLEMİ
        yogunluk_txt.Text = ""
        s_txt.Text = ""
        cap_txt.Text = ""
        a_txt.Text = ""
        b_txt.Text = ""
        l_txt.Text = ""
        tl_txt.Text = ""
        hacim_txt.Text = ""
        fiyat_txt.Text = ""
    End Sub

    Private Sub malzeme_cmb_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub dikdortgen_rdb_CheckedChanged(sender As Object, e As EventArgs) Handles dikdortgen_rdb.CheckedChanged
        'Kutunun içinde ki geometrik şekle göre degistirilir.
        resim_rsm.Image = My.Resources.dikdörtgen
    End Sub

    Private Sub kare_rdb_CheckedChanged(sender As Object, e As EventArgs) Handles kare_rdb.CheckedChanged
        'Kutunun içinde ki geometrik şekle göre degistirilir.
        resim_rsm.Image = My.Resources.kare
    End Sub

    Private Sub altıgen_rdb_CheckedChanged(sender As Object, e As EventArgs) Handles altıgen_rdb.CheckedChanged
        'Kutunun içinde ki geometrik şekle göre degistirilir.
        resim_rsm.Image = My.Resources.altıgen
    End Sub

    Private Sub dolu_rdb_CheckedChanged(sender As Object, e As EventArgs) Handles dolu_rdb.CheckedChanged
        resim_rsm.Image = My.Resources.dolu
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The form closes only on Yes.
        If MsgBox("Çıkmak istediğinize emin misiniz ?", vbYesNo) = vbYes Then
            Me.Close()
        End If
    End Sub

    Private Sub dairesel_rdb_CheckedChanged(sender As Object, e As EventArgs) Handles dairesel_rdb.CheckedChanged
        'Kutunun içinde ki geometrik şekle göre degistirilir.
        resim_rsm.Image = My.Resources.yuvarlak
    End Sub

    Private Sub malzemelistesi_cmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles malzemelistesi_cmb.SelectedIndexChanged
    End Sub
End Class
