// Calls the public classes of LANDALIA and LandaLiaassLibrary and prints what they return.
using System;

class Program
{
    static void Main()
    {
        Console.WriteLine("ANALOG.RP 4-20 mA -> 0-100 %, 12 mA: " + LANDALIA.ANALOG.RP(4, 20, 0, 100, 12));
        Console.WriteLine("ANALOG.RP inversa, 8 mA: " + LANDALIA.ANALOG.RP(4, 20, 0, 100, 8, true));

        bool[] bits = LANDALIA.DIGITAL.Bits(9);
        Console.Write("DIGITAL.Bits(9), bits on:");
        // Prints the index of each true element of the returned array.
        for (int i = 0; i < bits.Length; i++) if (bits[i]) Console.Write(" " + i);
        Console.WriteLine();

        // Insere never reads element 0 of these arrays, so this call writes two texts, two
        // integers and one bool, and the apostrophe in d'água goes out doubled.
        string[] varchar = { "", "Lote 1", "d'água" };
        int[] inteiro = { 0, 3, 5 };
        bool[] booleano = { false, true };
        Console.WriteLine(LANDALIA.BD.Operacao.Insere("tbprogramas", varchar, inteiro, booleano));
        // Both fragments go in unchanged, giving UPDATE tbprogramas SET Boole_7 = True WHERE Int_4
        // = 1.
        Console.WriteLine(LANDALIA.BD.Operacao.Altera("tbprogramas", "Boole_7 = True", "Int_4 = 1"));
        Console.WriteLine(LANDALIA.BD.Operacao.Seleciona("tbprogramas", "*", "Int_3 = 5", "Int_4", true));
        Console.WriteLine(LandaLiaassLibrary.BD.Operacao.Insere("tbprogramas", varchar, inteiro, booleano));
    }
}
