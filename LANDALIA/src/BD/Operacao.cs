/*
 * Builds SQL command text for INSERT, UPDATE and SELECT as plain strings and runs nothing itself.
 * Insere makes numbered column names from array positions and quotes text values through Escapa,
 * while Altera and Seleciona paste their SET, WHERE and ORDER BY fragments in as given. Every
 * public method catches any exception and returns its message in place of a command.
 */
using System;

namespace LANDALIA.BD
{
	public class Operacao
	{
		/// <summary>
		/// Doubles each single quote so the value can sit inside '...' in Insere; null comes back
		/// as null, which the concatenation there turns into an empty ''.
		/// </summary>
		private static string Escapa(string Valor)
		{
			if (Valor == null)
			{
				return Valor;
			}
			return Valor.Replace("'", "''");
		}

		/// <summary>
		/// Element 0 of each array is skipped, as every loop starts at 1, and element i becomes
		/// column Varchar_i, Int_i or Boole_i; the last column of the last non-null array closes
		/// the list with ')'. Example: Varchar {"", "a"}, Inteiro null, Booleano {false, true}
		/// gives INSERT INTO T (Varchar_1, Boole_1) Values ('a', True).
		/// </summary>
		public static string Insere(String Tabela, string[] Varchar, int[] Inteiro, bool[] Booleano)
		{
			String Comando = string.Empty;

			try
			{
				Comando = "INSERT INTO " + Tabela + " (";

				if (Varchar != null)
				{
					for (int i = 1; i < Varchar.Length; i++)
					{
						if (i < Varchar.Length - 1)
						{
							Comando = Comando + "Varchar_" + i + ", ";
						}
						else
						{
							if (Inteiro != null || Booleano != null)
							{
								Comando = Comando + "Varchar_" + i + ", ";
							}
							else
							{
								Comando = Comando + "Varchar_" + i + ")";
							}
						}
					}
				}
				if (Inteiro != null)
				{
					for (int i = 1; i < Inteiro.Length; i++)
					{
						if (i < Inteiro.Length - 1)
						{
							Comando = Comando + "Int_" + i + ", ";
						}
						else
						{
							if (Booleano != null)
							{
								Comando = Comando + "Int_" + i + ", ";
							}
							else
							{
								Comando = Comando + "Int_" + i + ")";
							}
						}
					}
				}
				if (Booleano != null)
				{
					for (int i = 1; i < Booleano.Length; i++)
					{
						if (i < Booleano.Length - 1)
						{
							Comando = Comando + "Boole_" + i + ", ";
						}
						else
						{
							Comando = Comando + "Boole_" + i + ")";
						}
					}
				}

				Comando = Comando + " Values (";

				if (Varchar != null)
				{
					for (int i = 1; i < Varchar.Length; i++)
					{
						if (i < Varchar.Length - 1)
						{
							Comando = Comando + "'" + Escapa(Varchar[i]) + "', ";
						}
						else
						{
							if (Inteiro != null || Booleano != null)
							{
								Comando = Comando + "'" + Escapa(Varchar[i]) + "', ";
							}
							else
							{
								Comando = Comando + "'" + Escapa(Varchar[i]) + "')";
							}
						}
					}
				}
				if (Inteiro != null)
				{
					for (int i = 1; i < Inteiro.Length; i++)
					{
						if (i < Inteiro.Length - 1)
						{
							Comando = Comando + Inteiro[i] + ", ";
						}
						else
						{
							if (Booleano != null)
							{
								Comando = Comando + Inteiro[i] + ", ";
							}
							else
							{
								Comando = Comando + Inteiro[i] + ")";
							}
						}
					}
				}
				if (Booleano != null)
				{
					for (int i = 1; i < Booleano.Length; i++)
					{
						if (i < Booleano.Length - 1)
						{
							Comando = Comando + Booleano[i].ToString() + ", ";
						}
						else
						{
							Comando = Comando + Booleano[i].ToString() + ")";
						}
					}
				}

				return Comando;
			}
			catch (Exception Erro)
			{
				Comando = Erro.Message;
				return Comando;
			}
		}
		public static string Altera(String Tabela, String Var_Altera, String Where)
		{
			String Comando = String.Empty;

			try
			{
				Comando = "UPDATE " + Tabela + " SET " + Var_Altera;

				// Only an exactly empty Where leaves out the WHERE clause.
				if (Where != String.Empty)
				{
					Comando = Comando + " WHERE " + Where;
				}

				return Comando;
			}
			catch (Exception Erro)
			{
				Comando = Erro.Message;
				return Comando;
			}
		}
		public static string Seleciona(string Tabela, string Coluna, string Where, string Ordena, bool ASC)
		{
			String Comando = String.Empty;

			try
			{
				Comando = "SELECT " + Coluna + " FROM " + Tabela;

				if (Where != String.Empty)
				{
					Comando = Comando + " WHERE " + Where;
				}

				if (Ordena != String.Empty)
				{
					Comando = Comando + " ORDER BY " + Ordena;
					// ASC picks the direction only when Ordena is non-empty, and the command then
					// ends in a space, as in SELECT * FROM T ORDER BY Id DESC followed by a blank.
					if (ASC)
					{
						Comando = Comando + " ASC ";
					}
					else
					{
						Comando = Comando + " DESC ";
					}
				}

				return Comando;
			}
			catch (Exception Erro)
			{
				Comando = Erro.Message;
				return Comando;
			}
		}
	}
}
