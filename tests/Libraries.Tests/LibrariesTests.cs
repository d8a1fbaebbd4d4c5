/*
 * Checks LANDALIA helpers with xUnit theories: linear rescaling of an analog value, splitting an
 * int into 32 bits, and the SQL text built for insert, update and select. Each InlineData row is
 * one case passed to the test method below it.
 */
using Xunit;

namespace Libraries.Tests
{
    public class LibrariesTests
    {
        /// <summary>
        /// 5 is halfway through 0..10, so it maps to 4 + 0.5 × 16 = 12; inverted, 2.5 maps to 20 −
        /// 0.25 × 16 = 16; an input range of zero width expects 10.
        /// </summary>
        [Theory]
        [InlineData(0.0, 10.0, 4.0, 20.0, 5.0, false, 12.0)]
        [InlineData(0.0, 10.0, 4.0, 20.0, 2.5, true, 16.0)]
        [InlineData(5.0, 5.0, 0.0, 10.0, 6.0, false, 10.0)]
        public void ANALOG_RP(double eMin, double eMax, double sMin, double sMax, double entrada, bool inversa, double esperado)
        {
            Assert.Equal(esperado, LANDALIA.ANALOG.RP(eMin, eMax, sMin, sMax, entrada, inversa));
        }

        [Theory]
        [InlineData(9, new[] { 0, 3 })]
        [InlineData(int.MinValue, new[] { 31 })]
        public void DIGITAL_Bits(int valor, int[] ligados)
        {
            bool[] bits = LANDALIA.DIGITAL.Bits(valor);
            Assert.Equal(32, bits.Length);
            for (int i = 0; i < 32; i++)
                Assert.Equal(System.Array.IndexOf(ligados, i) >= 0, bits[i]);
        }

        // Entry 0 of each array is not used: columns are numbered from 1.
        [Theory]
        [InlineData(new[] { "", "a", "b" }, new[] { 0, 7 }, new[] { false, true },
            "INSERT INTO tb (Varchar_1, Varchar_2, Int_1, Boole_1) Values ('a', 'b', 7, True)")]
        [InlineData(new[] { "", "d'água" }, null, null, "INSERT INTO tb (Varchar_1) Values ('d''água')")]
        [InlineData(null, new[] { 0, 1, 2 }, null, "INSERT INTO tb (Int_1, Int_2) Values (1, 2)")]
        public void BD_Operacao_Insere(string[] varchar, int[] inteiro, bool[] booleano, string esperado)
        {
            Assert.Equal(esperado, LANDALIA.BD.Operacao.Insere("tb", varchar, inteiro, booleano));
            Assert.Equal(esperado, LandaLiaassLibrary.BD.Operacao.Insere("tb", varchar, inteiro, booleano));
        }

        [Theory]
        [InlineData("ID = 1", "UPDATE tb SET Int_1 = 2 WHERE ID = 1")]
        [InlineData("", "UPDATE tb SET Int_1 = 2")]
        public void BD_Operacao_Altera(string where, string esperado)
        {
            Assert.Equal(esperado, LANDALIA.BD.Operacao.Altera("tb", "Int_1 = 2", where));
        }

        [Theory]
        [InlineData("ID = 1", "Int_4", true, "SELECT * FROM tb WHERE ID = 1 ORDER BY Int_4 ASC ")]
        [InlineData("", "Int_4", false, "SELECT * FROM tb ORDER BY Int_4 DESC ")]
        [InlineData("", "", true, "SELECT * FROM tb")]
        public void BD_Operacao_Seleciona(string where, string ordena, bool asc, string esperado)
        {
            Assert.Equal(esperado, LANDALIA.BD.Operacao.Seleciona("tb", "*", where, ordena, asc));
        }
    }
}
