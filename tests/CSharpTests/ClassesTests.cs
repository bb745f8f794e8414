/*
 * Checks Tanque, Dispensario and Sensor from Classes through their public members and, where
 * needed, reflection on private ones. Each test builds its own objects, mostly through Tank, which
 * gives a tank named MAGNA numbered 3 with the given product key, capacity and volume. FrameCount
 * reads the private frame list, so tests can follow how many images a tank holds.
 */
using System.Collections.Generic;
using System.Drawing;
using System.Reflection;
using Classes;
using Xunit;

namespace CSharpTests
{
    public class ClassesTests
    {
        /// <summary>
        /// Reads the private _imageList by name; renaming that field or changing its type makes
        /// every test that calls this fail with an exception rather than an assertion.
        /// </summary>
        static int FrameCount(Tanque t)
        {
            var frames = (List<Bitmap>)typeof(Tanque).GetField("_imageList", BindingFlags.NonPublic | BindingFlags.Instance).GetValue(t);
            return frames.Count;
        }

        static Tanque Tank(string clave, double capacidad, double volumen)
        {
            return new Tanque { ClaveProducto = clave, Capacidad = capacidad, VolumenDisponible = volumen, Numero = "3", Nombre = "MAGNA" };
        }

        [Fact]
        public void PercentageRoundsDownToTens()
        {
            // Worked numbers: 7349 of 10000 is 73.49 percent, shown as 70; zero capacity gives 0
            // rather than failing; 12000 of 10000 gives 120, so there is no cap at 100; a negative
            // volume gives 0.
            Assert.Equal(70, Tank("32011", 10000, 7349).GetPorcentaje());
            Assert.Equal(0, Tank("32011", 0, 7349).GetPorcentaje());
            Assert.Equal(120, Tank("32011", 10000, 12000).GetPorcentaje());
            Assert.Equal(0, Tank("32011", 10000, -50).GetPorcentaje());
        }

        [Fact]
        public void FramesFollowProductLevelAndDelivery()
        {
            var tank = Tank("34006", 10000, 5000);
            // The value read is discarded; each frame count is checked right after the
            // VolumenDisponible getter runs, and the expected counts (4, then 6 once a delivery is
            // in progress) are for product 34006 at half capacity.
            var unused = tank.VolumenDisponible;
            Assert.Equal(4, FrameCount(tank));
            tank.DeliveryInProgress = true;
            unused = tank.VolumenDisponible;
            Assert.Equal(6, FrameCount(tank));

            // GetIniIndex is private and called by reflection; for product 34006 the expected
            // indexes are 21 at 50 percent, 1 at 105 percent and 41 at 0.5 percent.
            var iniIndex = typeof(Tanque).GetMethod("GetIniIndex", BindingFlags.NonPublic | BindingFlags.Instance);
            Assert.Equal(21, iniIndex.Invoke(tank, null));
            Assert.Equal(1, iniIndex.Invoke(Tank("34006", 10000, 10500), null));
            Assert.Equal(41, iniIndex.Invoke(Tank("34006", 10000, 50), null));

            tank.SetDetailsImageList();
            Assert.Equal(4, tank.DetailsImageList.Count);
            // A product key the tank doesn't know, 99999, leaves the details list empty instead of
            // throwing.
            var other = Tank("99999", 10000, 5000);
            other.SetDetailsImageList();
            Assert.Empty(other.DetailsImageList);
        }

        [Fact]
        public void OnlySomeAlarmsRaiseTheOverlay()
        {
            var tank = new Tanque();
            // Leak and delivery-needed alarms don't raise the overlay on their own; adding a
            // low-product alarm does.
            Assert.False(tank.HasAlarms());
            tank.Alarms.Add(TankAlarmType.LeakAlarm);
            tank.Alarms.Add(TankAlarmType.DeliveryNeededWarning);
            Assert.False(tank.HasAlarms());
            tank.Alarms.Add(TankAlarmType.LowProductAlarm);
            Assert.True(tank.HasAlarms());
        }

        [Fact]
        public void CopyTakesReadingsOnly()
        {
            var tank = Tank("32011", 10000, 100);
            // The reading differs in every field. After Copy only volume, Merma and delivery state
            // change, while name, number, product and capacity stay, and number 3 reads back
            // padded as 03.
            var reading = new Tanque { Nombre = "X", Numero = "9", ClaveProducto = "34006", Capacidad = 1, VolumenDisponible = 4321.5, Temperatura = 21.5, Merma = "12.5", DeliveryInProgress = true };
            tank.Copy(reading);
            Assert.Equal(4321.5, tank.VolumenDisponible);
            Assert.Equal("12.5", tank.Merma);
            Assert.True(tank.DeliveryInProgress);
            Assert.Equal("MAGNA", tank.Nombre);
            Assert.Equal("03", tank.Numero);
            Assert.Equal("32011", tank.ClaveProducto);
            Assert.Equal(10000, tank.Capacidad);
        }

        [Fact]
        public void GetBitMapDrawsEveryFrameAndAlarm()
        {
            var tank = Tank("32012", 10000, 9500);
            tank.Alarms.Add(TankAlarmType.ProbeOutAlarm);
            // Nine draws with a probe-out alarm: each image must be 200 by 200, and the frame
            // count after them must be 4.
            for (int n = 0; n < 9; n++)
            {
                using (var bitmap = tank.GetBitMap())
                    Assert.Equal(new Size(200, 200), bitmap.Size);
            }
            Assert.Equal(4, FrameCount(tank));
        }

        [Fact]
        public void DispensarioPadsAndMatchesHoses()
        {
            // Numbers come back padded to two digits; hose 2 with product 4006 is found by 04006
            // but not by 4006, so the lookup key must be given in five-digit form.
            var dispensario = new Dispensario("3");
            dispensario.mangueras.Add(new Manguera("1", "32011"));
            dispensario.mangueras.Add(new Manguera("2", "4006"));
            Assert.Equal("03", dispensario.numero);
            Assert.Equal("02", dispensario.GetManguera("04006").ID);
            Assert.Null(dispensario.GetManguera("4006"));
        }

        [Fact]
        public void SensorNormalOverridesAlarms()
        {
            // A short alarm counts and water and liquid flags don't; Normal set makes HasAlarms
            // false even with a fuel alarm.
            Assert.True(new Sensor { ShortAlarm = true }.HasAlarms());
            Assert.False(new Sensor { WaterAlarm = true, LiquidWarning = true }.HasAlarms());
            Assert.False(new Sensor { Normal = true, FuelAlarm = true }.HasAlarms());
        }
    }
}
