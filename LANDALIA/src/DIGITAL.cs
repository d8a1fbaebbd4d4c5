/*
 * Splits an integer into 32 flags, where index i is true when bit i is set.
 */
using System;

namespace LANDALIA
{
	public class DIGITAL
	{
		public static bool[] Bits(int Valor)
		{
			bool[] Retorno = new bool[32];
			double Pot = 0;
			int Div = 0, Resto = 0;

			for (int i = 31; i >= 0; i--)
			{
				Pot = Math.Pow(2, i);
				Div = (int)Pot;
				Resto = Div & Valor;

				// For example, Valor 5 sets indices 0 and 2.
				if (Resto == Div)
				{
					Retorno[i] = true;
				}
				else
				{
					Retorno[i] = false;
				}
			}

			return Retorno;
		}
	}
}
