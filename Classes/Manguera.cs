/*
 * Stores an ID padded to two digits and a product key padded to five, so "7" becomes "07" and
 * "340" becomes "00340".
 */
using System;

namespace Classes
{
    public class Manguera
    {
        public string ID;
        public string ClaveProducto;

        public Manguera(String id, String ClaveProducto)
        {
            this.ID = id.PadLeft(2, '0');
            this.ClaveProducto = ClaveProducto.PadLeft(5, '0');
        }
    }
}
