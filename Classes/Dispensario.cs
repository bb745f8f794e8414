/*
 * Groups Manguera objects under a number padded to two digits. GetManguera scans them in list
 * order and returns the first whose product key equals the argument exactly, or null when none
 * match.
 */
using System;
using System.Collections.Generic;

namespace Classes
{
    public class Dispensario
    {
        public string numero;
        public List<Manguera> mangueras;

        public Dispensario(string numero)
        {
            this.numero = numero.PadLeft(2, '0');
            this.mangueras = new List<Manguera>();
        }

        /// <summary>
        /// Manguera pads its keys to five digits, so the argument must be padded too: "340" never
        /// matches "00340".
        /// </summary>
        public Manguera GetManguera(string claveProducto)
        {
            foreach (Manguera m in this.mangueras)
            {
                if (m.ClaveProducto.Equals(claveProducto))
                {
                    return m;
                }
            }
            return null;
        }
    }
}
