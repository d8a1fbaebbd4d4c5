/*
 * Builds the text of a SQL INSERT command from a table name and up to three arrays of string,
 * integer and boolean values. Column names are generated from each value's type and position
 * rather than passed in, and the column list and the value list are written in the same order:
 * strings, then integers, then booleans.
 */
using System;

namespace LandaLiaassLibrary.BD {
    public class Operacao {
        /// <summary>
        /// Each loop starts at index 1, so element 0 of every array is ignored. For example, table
        /// T with Varchar {x, "a'b"}, Inteiro null and Booleano {x, true} yields INSERT INTO T
        /// (Varchar_1, Boole_1) Values ('a''b', True).
        /// </summary>
        public static string Insere(string Tabela, string[] Varchar, int[] Inteiro, bool[] Booleano) {
            string comando = "INSERT INTO " + Tabela + " (";

            if (Varchar != null) {
                for (int c = 1; c < Varchar.Length; c++) {
                    if (c < Varchar.Length - 1) {
                        comando += "Varchar_" + c + ", ";
                    }
                    else {
                        // The closing parenthesis is written only after the last element of the
                        // last non-null array, so when a later array follows, a comma is written
                        // here instead.
                        if (Inteiro != null || Booleano != null) {
                            comando += "Varchar_" + c + ", ";
                        }
                        else {
                            comando += "Varchar_" + c + ")";
                        }
                    }
                }
            }

            if (Inteiro != null) {
                for (int c = 1; c < Inteiro.Length; c++) {
                    if (c < Inteiro.Length - 1) {
                        comando += "Int_" + c + ", ";
                    }
                    else {
                        if (Booleano != null) {
                            comando += "Int_" + c + ", ";
                        }
                        else {
                            comando += "Int_" + c + ")";
                        }
                    }
                }
            }

            if (Booleano != null) {
                for (int c = 1; c < Booleano.Length; c++) {
                    if (c < Booleano.Length - 1) {
                        comando += "Boole_" + c + ", ";
                    }
                    else {
                        comando += "Boole_" + c + ")";
                    }
                }
            }

            // The values repeat the column list's order and separator rules, so each value lines
            // up with its generated column.
            comando += " Values (";

            if (Varchar != null) {
                for (int c = 1; c < Varchar.Length; c++) {
                    if (c < Varchar.Length - 1) {
                        // A null string becomes empty quoted text, and each single quote is
                        // doubled so it stays inside the SQL string literal.
                        comando += "'" + (Varchar[c] ?? "").Replace("'", "''") + "', ";
                    }
                    else {
                        if (Inteiro != null || Booleano != null) {
                            comando += "'" + (Varchar[c] ?? "").Replace("'", "''") + "', ";
                        }
                        else {
                            comando += "'" + (Varchar[c] ?? "").Replace("'", "''") + "')";
                        }
                    }
                }
            }

            if (Inteiro != null) {
                for (int c = 1; c < Inteiro.Length; c++) {
                    if (c < Inteiro.Length - 1) {
                        // Integers are appended unquoted, using their default string conversion.
                        comando += Inteiro[c] + ", ";
                    }
                    else {
                        if (Booleano != null) {
                            comando += Inteiro[c] + ", ";
                        }
                        else {
                            comando += Inteiro[c] + ")";
                        }
                    }
                }
            }

            if (Booleano != null) {
                for (int c = 1; c < Booleano.Length; c++) {
                    if (c < Booleano.Length - 1) {
                        // Booleans are appended unquoted as their .NET text, True or False.
                        comando += Booleano[c] + ", ";
                    }
                    else {
                        comando += Booleano[c] + ")";
                    }
                }
            }

            // The command text is only returned, not executed.
            return comando;
        }
    }
}
