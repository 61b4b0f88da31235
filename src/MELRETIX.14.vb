Partial Public Class MELRETIX

    Private Sub zwischenspeichern()
    End Sub
    Private Sub write_to_file()
    End Sub
    Private Sub lese_csv()
    End Sub
    Private Sub enable_sec_1()
    End Sub
    Private Sub enable_all()
    End Sub
    Private Sub load_csv_var_names()
    End Sub
    Private Sub auftrag_einlesen()
    End Sub
    Private Sub disable_all()
    End Sub
    Private Sub enable_level_1()
    End Sub
    Private Sub enable_level_2()
    End Sub
    Private Sub disable_valvecurve()
    End Sub
End Class
