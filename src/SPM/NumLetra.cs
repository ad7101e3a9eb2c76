/*
 * Turns a numeric amount into the Spanish wording printed on invoices: the integer part in words,
 * the cents as a fraction over 100, then the currency name. Convertir parses, rounds and splits
 * the amount, then hands the integer part to Letras. Letras splits off billions, millions and
 * thousands, recursing on each quotient and remainder. Grupo and Resto join those pieces, and
 * Cientos spells each group below a thousand from the three read-only tables.
 */
using System;

namespace SPM
{
    /// <summary>
    /// Writes an amount in Spanish words as invoices print it:
    /// "CIENTO DIECIOCHO CON 50/100 SOLES".
    /// </summary>
    public class NumLetra
    {
        private static readonly string[] Unidades = { "", "UNO", "DOS", "TRES", "CUATRO", "CINCO", "SEIS", "SIETE", "OCHO", "NUEVE",
            "DIEZ", "ONCE", "DOCE", "TRECE", "CATORCE", "QUINCE", "DIECISEIS", "DIECISIETE", "DIECIOCHO", "DIECINUEVE",
            "VEINTE", "VEINTIUNO", "VEINTIDOS", "VEINTITRES", "VEINTICUATRO", "VEINTICINCO", "VEINTISEIS", "VEINTISIETE", "VEINTIOCHO", "VEINTINUEVE" };
        private static readonly string[] Decenas = { "", "", "", "TREINTA", "CUARENTA", "CINCUENTA", "SESENTA", "SETENTA", "OCHENTA", "NOVENTA" };
        private static readonly string[] Centenas = { "", "CIENTO", "DOSCIENTOS", "TRESCIENTOS", "CUATROCIENTOS", "QUINIENTOS",
            "SEISCIENTOS", "SETECIENTOS", "OCHOCIENTOS", "NOVECIENTOS" };

        /// <summary>
        /// numero is the amount as text in the machine's culture; the sign is dropped and cents are
        /// rounded to two digits. mayusculas false gives lower case. moneda is the ISO code (PEN,
        /// USD); any other code is written as it comes.
        /// </summary>
        public string Convertir(string numero, bool mayusculas, string moneda)
        {
            // Math.Round here uses banker's rounding, so 2.345 becomes 2.34 and 2.355 becomes
            // 2.36.
            decimal importe = Math.Round(Math.Abs(Convert.ToDecimal(numero)), 2);
            long entero = (long)Math.Truncate(importe);
            // With 118.50, entero is 118 and centimos is 50. After the rounding above, the product
            // is always a whole number from 0 to 99.
            int centimos = (int)((importe - entero) * 100);

            string nombreMoneda;
            switch ((moneda ?? "").Trim().ToUpper())
            {
                case "PEN": nombreMoneda = "SOLES"; break;
                case "USD": nombreMoneda = "DOLARES AMERICANOS"; break;
                case "EUR": nombreMoneda = "EUROS"; break;
                default: nombreMoneda = (moneda ?? "").Trim(); break;
            }

            // Zero has no entry in the tables, so it is written here. Letras is only reached with
            // a positive value.
            string letras = (entero == 0 ? "CERO" : Letras(entero)) + " CON " + centimos.ToString("00") + "/100 " + nombreMoneda;
            letras = letras.Trim();
            return mayusculas ? letras : letras.ToLower();
        }

        private static string Letras(long n)
        {
            if (n >= 1000000000000L)
                return Grupo(n / 1000000000000L, "BILLON", "BILLONES") + Resto(n % 1000000000000L);
            if (n >= 1000000)
                return Grupo(n / 1000000, "MILLON", "MILLONES") + Resto(n % 1000000);
            if (n >= 1000)
                return (n / 1000 == 1 ? "MIL" : Cientos((int)(n / 1000), true) + " MIL") + Resto(n % 1000);
            return Cientos((int)n, false);
        }

        private static string Grupo(long cantidad, string singular, string plural)
        {
            // A count of 1 becomes "UN". Higher counts shorten any "UNO", so 21 gives "VEINTIUN
            // MILLONES".
            return cantidad == 1 ? "UN " + singular : Letras(cantidad).Replace("UNO", "UN") + " " + plural;
        }

        private static string Resto(long n)
        {
            return n == 0 ? "" : " " + Letras(n);
        }

        // apocope: "UNO" becomes "UN" (or "VEINTIUN") before MIL.
        private static string Cientos(int n, bool apocope)
        {
            if (n == 100) return "CIEN";
            string texto = Centenas[n / 100];
            int resto = n % 100;
            if (resto > 0)
            {
                string decenas;
                // Up to 29, each number is a single word in Unidades. From 30 on, it is tens plus
                // " Y " plus units, as in 45, "CUARENTA Y CINCO". For this reason the first three
                // Decenas entries are never read.
                if (resto < 30)
                    decenas = Unidades[resto];
                else
                    decenas = Decenas[resto / 10] + (resto % 10 > 0 ? " Y " + Unidades[resto % 10] : "");
                texto = (texto + " " + decenas).Trim();
            }
            if (apocope && texto.EndsWith("UNO")) texto = texto.Substring(0, texto.Length - 1);
            return texto;
        }
    }
}
