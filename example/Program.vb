' Records two lottery draws in the register, looks one up by its ID and
' writes the whole register as XML to standard output.
Module Program
    Sub Main()
        Dim register As New Datos_LoteriaDataSet()
        Dim draws = register.Registro_de_Loteria

        draws.AddRegistro_de_LoteriaRow("01/03/2026", "Domingo", 1, "Marzo", 2026, 1234, 5678, "12", "34", "56", "78")
        draws.AddRegistro_de_LoteriaRow("02/03/2026", "Lunes", 2, "Marzo", 2026, 4321, 8765, "21", "43", "65", "87")

        Dim found = draws.FindByID_de_Sorte(-2)
        Console.WriteLine("Draw {0}: {1} ({2}), day {3}, night {4}, numbers {5} {6} {7} {8}",
                          found.ID_de_Sorte, found.Dia_del_Sorteo, found.Dia_de_la_Semana,
                          found.Sorteo_del_Dia, found.Sorteo_de_Noche, found._1, found._2, found._3, found._4)

        register.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
