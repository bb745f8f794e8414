/*
 * Plain data record with no logic of its own: a date, tank number, product code and delivery
 * count, plus paired Starting and Ending values for time, volume, TC volume, water, temperature
 * and height.
 */
using System;

namespace Classes
{
    public class DeliveryInfo
    {
        public DateTime CurrentDate;
        public String TankNumber;
        public String ProductCode;
        public int Deliveries;
        public DateTime StartingTime;
        public DateTime EndingTime;
        public double StartingVolumen;
        public double EndingVolumen;

        public double StartingTCVolumen;
        public double EndingTCVolumen;
        public double StartingWater;
        public double EndingWater;
        public double StartingTemp;
        public double EndingTemp;
        public double StartingHeight;
        public double EndingHeight;
    }
}
