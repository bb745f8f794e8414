/*
 * Holds a sensor number and status flags. HasAlarms returns false whenever Normal is set, whatever
 * else is set, and otherwise only FuelAlarm, OutAlarm or ShortAlarm make it true; the water,
 * liquid and setup flags never do.
 */
using System;

namespace Classes
{
    public class Sensor
    {
        public String Number;

        public bool Normal;
        public bool SetupDataWarning;
        public bool FuelAlarm;
        public bool OutAlarm;
        public bool ShortAlarm;
        public bool WaterAlarm;
        public bool WaterOutAlarm;
        public bool HighLiquidAlarm;
        public bool LowLiquidAlarm;
        public bool LiquidWarning;

        public bool HasAlarms()
        {
            if (this.Normal) return false;
            if (this.FuelAlarm || this.OutAlarm || this.ShortAlarm)
                return true;
            return false;
        }
    }
}
