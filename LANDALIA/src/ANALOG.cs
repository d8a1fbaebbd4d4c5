/*
 * Linearly maps Entrada from the E_Min..E_Max range onto S_Min..S_Max, optionally mirrored within
 * the output range.
 */
namespace LANDALIA
{
	public class ANALOG
	{
		public static double RP(double E_Min, double E_Max, double S_Min, double S_Max, double Entrada, bool Inversa = false)
		{
			double Retorna_Analog = 0;
			double Retorna_Reversa = 0;
			double Conta = 0;

			Conta = E_Max - E_Min;

			// A zero or reversed input span is replaced by 1 to avoid dividing by zero.
			if (Conta <= 0)
			{
				Conta = 1;
			}
			Retorna_Analog = S_Min + (S_Max - S_Min) / Conta * (Entrada - E_Min);

			if (!Inversa)
			{
				Retorna_Reversa = Retorna_Analog;
			}
			else
			{
				Retorna_Reversa = (S_Max + S_Min) - Retorna_Analog;
			}

			return Retorna_Reversa;
		}
	}
}
