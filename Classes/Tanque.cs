/*
 * Models a tank for display. It turns the fill level into a percentage in steps of ten, then uses
 * that step, the product key and the delivery flag to pick animation frames from Resources.
 * GetBitMap renders one frame per call with the number, name, volume, percentage and an optional
 * alarm overlay, and advances frameIndex so that repeated calls animate. Reading VolumenDisponible
 * rebuilds the frame list, so GetBitMap, Copy and ToString all refresh images as a side effect.
 * Copy pulls fresh readings from another Tanque but keeps this instance's identity and animation
 * position.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using GUI;
using Microsoft.VisualBasic.CompilerServices;
using Utilities;
using System.Diagnostics;
using System.ComponentModel;

namespace Classes
{    
    /// <summary>
    /// Codes run from 0x1 to 0x1D. Description attributes hold Spanish display labels for the first
    /// eleven members only; the remaining members have none.
    /// </summary>
    public enum TankAlarmType
    {
        [Description("Configuración Incorrecta")]
        SetupDataWarning = 0x1,
        [Description("Fuga")]
        LeakAlarm = 0x2,
        [Description("Alto Nivel de Agua")]
        HighWaterAlarm = 0x3,
        [Description("Sobrecarga")]
        OverfillAlarm = 0x4,
        [Description("Poco Producto")]
        LowProductAlarm = 0x5,
        [Description("Perdida de Producto")]
        SuddenLossAlarm = 0x6,
        [Description("Sobrecarga de Producto")]
        HighProductAlarm = 0x7,
        [Description("Combustible Invalido")]
        InvalidFuelLevelAlarm = 0x8,
        [Description("Sensor Inoperante")]
        ProbeOutAlarm = 0x9,
        [Description("Agua")]
        HighWaterWarning = 0xA,
        [Description("Carga Necesitada")]
        DeliveryNeededWarning = 0xB,
        MaximumProductAlarm = 0xC,
        GrossLeakTestFailAlarm = 0xD,
        PeriodicLeakTestFailAlarm = 0xE,
        AnnualLeakTestFailAlarm = 0xF,
        PeriodicTestNeededWarning = 0x10,
        AnnualTestNeededWarning = 0x11,
        PeriodicTestNeededAlarm = 0x12,
        AnnualTestNeededAlarm = 0x13,
        LeakTestActive = 0x14,
        NoCSLDIdleTimeWarning = 0x15,
        SiphonBreakActiveWarning = 0x16,
        CSLDRateIncreaseWarning = 0x17,
        AccuChartCalibrationWarning = 0x18,
        HRMReconciliationWarning = 0x19,
        HRMReconciliationAlarm = 0x1A,
        ColdTemperatureWarning = 0x1B,
        MissingDeliveryTicketWarning = 0x1C,
        Tank_LineGrossLeakAlarm = 0x1D,
    }

    public class Tanque
    {
        /// <summary>
        /// Animation cursor into _imageList. GetBitMap wraps it with a modulo before use and
        /// increments it after each frame.
        /// </summary>
        int frameIndex;
        string _nombre;
        string _numero;
        /// <summary>
        /// Selects the image set. It is compared exactly against "34006", "32011" and "32012", so
        /// an unpadded or differently padded key falls through to the placeholder frames.
        /// </summary>
        string _claveProducto;
        /// <summary>
        /// Kept apart from _claveProducto. Copy transfers this field but not the key, and nothing
        /// that chooses images reads it.
        /// </summary>
        string _productCode;
        double _capacidad;
        double _volumenDisponible;
        double _volumenFondaje;
        double _volumenAgua;
        double _volumenTC;
        double _agua;
        double _temperatura;
        /// <summary>
        /// Held as a double but exposed through Merma as a string.
        /// </summary>
        double _merma;
        double _height;
        /// <summary>
        /// Frames cycled by GetBitMap. They are cleared and rebuilt by SetImageList on every read
        /// of VolumenDisponible.
        /// </summary>
        List<Bitmap> _imageList;
        /// <summary>
        /// Filled only by SetDetailsImageList, and left empty for any product key other than the
        /// three known ones.
        /// </summary>
        public List<Bitmap> DetailsImageList;
        bool _unknown;
        bool _DeliveryInProgress;
        bool _LeakTestInProgress;
        bool _InvalidFuelHeightAlarm;
        /// <summary>
        /// Active alarm codes. HasAlarms treats only five of them as a reason to draw the overlay.
        /// </summary>
        public List<TankAlarmType> Alarms;

        /// <summary>
        /// Seeds _imageList with one placeholder frame, so GetBitMap has something to draw before
        /// the first VolumenDisponible read loads the real frames.
        /// </summary>
        public Tanque()
        {
            this.frameIndex = 0;
            this._nombre = "Unknown";
            this._numero = "00";
            this._claveProducto = "00000";
            this._productCode = "0";
            this._imageList = new List<Bitmap>();
            this.DetailsImageList = new List<Bitmap>();
            this._imageList.Add(Resources.GetResource("tanquedesconocido0002"));
            this.Alarms = new List<TankAlarmType>();
        }

        public String Nombre
        {
            get { return this._nombre; }
            set { this._nombre = value; }
        }

        /// <summary>
        /// The getter pads to two digits but the setter stores the raw value, so "7" is read back
        /// as "07".
        /// </summary>
        public String Numero
        {
            get { return this._numero.PadLeft(2, '0'); }
            set { this._numero = value; }
        }

        public String ClaveProducto
        {
            get { return this._claveProducto; }
            set { this._claveProducto = value; }
        }

        public double Capacidad
        {
            get { return this._capacidad; }
            set { this._capacidad = value; }
        }

        /// <summary>
        /// The getter has a side effect: it rebuilds _imageList from the current percentage,
        /// product key, delivery flag and IsUnknown. Those should be set before this is read, or
        /// the frames will not match them.
        /// </summary>
        public double VolumenDisponible
        {
            get
            {
                this.SetImageList();
                return this._volumenDisponible;
            }
            // Setting the volume does not refresh the frames; they change only on the next read.
            set { this._volumenDisponible = value; }
        }

        public double VolumenFondaje
        {
            get { return this._volumenFondaje; }
            set { this._volumenFondaje = value; }
        }

        public double VolumenAgua
        {
            get { return _volumenAgua; }
            set { this._volumenAgua = value; }
        }

        public double VolumenTC
        {
            get { return _volumenTC; }
            set { this._volumenTC = value; }
        }

        public double Temperatura
        {
            get { return this._temperatura; }
            set { this._temperatura = value; }
        }

        public String ProductCode
        {
            get { return this._productCode; }
            set { this._productCode = value; }
        }

        /// <summary>
        /// Converts through the Visual Basic runtime. A value that cannot be parsed as a number
        /// makes the setter throw.
        /// </summary>
        public string Merma
        {
            get
            {
                return Conversions.ToString(this._merma);
            }
            set
            {
                this._merma = Conversions.ToDouble(value);
            }
        }

        public double Height
        {
            get { return this._height; }
            set { this._height = value; }
        }

        public bool DeliveryInProgress
        {

            get { return _DeliveryInProgress; }
            set { this._DeliveryInProgress = value; }
        }

        public bool LeakTestInProgress
        {

            get { return _LeakTestInProgress; }
            set { this._LeakTestInProgress = value; }
        }

        public bool InvalidFuelHeightAlarm
        {

            get { return _InvalidFuelHeightAlarm; }
            set { this._InvalidFuelHeightAlarm = value; }
        }

        /// <summary>
        /// Returns the percentage of capacity, rounded and then floored to a multiple of ten; zero
        /// or negative capacity gives 0. Example: 4,350 of 10,000 is 43.5, Math.Round's default
        /// to-even rounding gives 44, and Round(44, 10) gives 40. A reading of 99.6% rounds to 100
        /// and stays 100. The checked cast throws OverflowException if the ratio is outside int
        /// range.
        /// </summary>
        public int GetPorcentaje()
        {
            if (this.Capacidad <= 0.0)
                return 0;
            var porcentaje = checked((int)Math.Round(this._volumenDisponible / this.Capacidad * 100.0));
            // Round returns object, so its result is converted back to int here.
            return Conversions.ToInteger(this.Round(porcentaje, 10));
        }

        /// <summary>
        /// For a positive multiplo, floors num to a multiple of it by repeated subtraction:
        /// Round(47, 10) subtracts 10 four times and returns 40. Any num below multiplo, negatives
        /// included, returns 0.
        /// </summary>
        public object Round(int num, int multiplo)
        {
            var result = 0;
            while (num >= multiplo)
            {
                result = checked(result + multiplo);
                num = checked(num - multiplo);
            }
            return result;
        }

        /// <summary>
        /// Maps the ten-percent band to the first of four frame numbers. Each band lower moves four
        /// frames on, from 5 at 90% to 41 at 0% once the final +1 is added. A value with no case,
        /// such as 100, keeps 0 and starts at frame 1. Example: 40% gives 24 + 1 = 25, so frames
        /// 0025 to 0028 are used.
        /// </summary>
        private int GetIniIndex()
        {
            var result = 0;
            //este switch del porcentaje no lleva dos decimales,no hace falta
            switch (this.GetPorcentaje())
            {
                case 90:
                    {
                        result = 4;
                        break;
                    }
                case 80:
                    {
                        result = 8;
                        break;
                    }
                case 70:
                    {
                        result = 12;
                        break;
                    }
                case 60:
                    {
                        result = 16;
                        break;
                    }
                case 50:
                    {
                        result = 20;
                        break;
                    }
                case 40:
                    {
                        result = 24;
                        break;
                    }
                case 30:
                    {
                        result = 28;
                        break;
                    }
                case 20:
                    {
                        result = 32;
                        break;
                    }
                case 10:
                    {
                        result = 36;
                        break;
                    }
                case 0:
                    {
                        result = 40;
                        break;
                    }
            }
            result = result + 1;
            return result;
        }

        /// <summary>
        /// Rebuilds the frames from scratch. IsUnknown or an unrecognised key gives four
        /// placeholder frames. Otherwise it loads the four level frames from GetIniIndex, or frames
        /// 45 to 50 while a delivery is in progress; those sit just after the lowest band's 41 to
        /// 44.
        /// </summary>
        private void SetImageList()
        {
            this._imageList.Clear();
            var iniIndex = this.GetIniIndex();
            if (this.IsUnknown)
            {
                this._imageList.Add(Resources.GetResource("tanquedesconocido0001"));
                this._imageList.Add(Resources.GetResource("tanquedesconocido0001"));
                this._imageList.Add(Resources.GetResource("tanquedesconocido0002"));
                this._imageList.Add(Resources.GetResource("tanquedesconocido0002"));
            }
            else
            {
                if (this._claveProducto.Equals("34006"))
                {
                    if (!this.DeliveryInProgress)
                    {
                        // Four consecutive frames with names padded to four digits, for example
                        // diesel0025 to diesel0028.
                        for (var i = iniIndex; i <= iniIndex + 3; i++)
                        {
                            this._imageList.Add(Resources.GetResource("diesel" + i.ToString().PadLeft(4, '0')));
                        }
                    }
                    else
                    {
                        // The delivery animation has six frames instead of four, so GetBitMap's
                        // modulo wraps at 6.
                        for (var i = 45; i <= 50; i++)
                        {
                            this._imageList.Add(Resources.GetResource("diesel" + i.ToString().PadLeft(4, '0')));
                        }
                    }
                }
                else
                {
                    if (this._claveProducto.Equals("32011"))
                    {
                        if (!this.DeliveryInProgress)
                        {
                            for (var i = iniIndex; i <= iniIndex + 3; i++)
                            {
                                this._imageList.Add(Resources.GetResource("magna" + i.ToString().PadLeft(4, '0')));
                            }
                        }
                        else
                        {
                            for (var i = 45; i <= 50; i++)
                            {
                                this._imageList.Add(Resources.GetResource("magna" + i.ToString().PadLeft(4, '0')));
                            }
                        }
                    }
                    else
                    {
                        if (this._claveProducto.Equals("32012"))
                        {
                            if (!(this.DeliveryInProgress))
                            {
                                for (var i = iniIndex; i <= iniIndex + 3; i++)
                                {
                                    this._imageList.Add(Resources.GetResource("premium" + i.ToString().PadLeft(4, '0')));
                                }
                            }
                            else
                            {
                                for (var i = 45; i <= 50; i++)
                                {
                                    this._imageList.Add(Resources.GetResource("premium" + i.ToString().PadLeft(4, '0')));
                                }
                            }
                        }
                        else
                        {
                            this._imageList.Add(Resources.GetResource("tanquedesconocido0001"));
                            this._imageList.Add(Resources.GetResource("tanquedesconocido0001"));
                            this._imageList.Add(Resources.GetResource("tanquedesconocido0002"));
                            this._imageList.Add(Resources.GetResource("tanquedesconocido0002"));
                        }
                    }
                }
            }
        }

        /// <summary>
        /// Uses the same level-to-frame mapping as SetImageList, but with the detalle_ prefix, no
        /// delivery frames and no placeholder, so an unknown key leaves the list empty. It
        /// refreshes only when called directly, not on volume reads.
        /// </summary>
        public void SetDetailsImageList()
        {
            this.DetailsImageList.Clear();
            int iniIndex = this.GetIniIndex();
            if (this._claveProducto.Equals("34006"))
            {
                for (var i = iniIndex; i <= iniIndex + 3; i++)
                {
                    this.DetailsImageList.Add(Resources.GetResource("detalle_diesel" + i.ToString().PadLeft(4, '0')));
                }
            }
            else
            {
                if (this._claveProducto.Equals("32011"))
                {
                    for (var i = iniIndex; i <= iniIndex + 3; i++)
                    {
                        this.DetailsImageList.Add(Resources.GetResource("detalle_magna" + i.ToString().PadLeft(4, '0')));
                    }
                }
                else
                {
                    if (this._claveProducto.Equals("32012"))
                    {
                        for (var i = iniIndex; i <= iniIndex + 3; i++)
                        {
                            this.DetailsImageList.Add(Resources.GetResource("detalle_premium" + i.ToString().PadLeft(4, '0')));
                        }
                    }
                }
            }
        }

        /// <summary>
        /// Draws the current frame 13 pixels up into a new 200x200 premultiplied-ARGB bitmap that
        /// the caller owns, then writes the number, name and volume at the bottom. The percentage
        /// and any alarm overlay are added only when the tank is neither unknown nor receiving a
        /// delivery.
        /// </summary>
        public Bitmap GetBitMap()
        {
            var bitmap = new Bitmap(200, 200, System.Drawing.Imaging.PixelFormat.Format32bppPArgb);
            var graphics = Graphics.FromImage(bitmap);
            var font = new Font("Arial", 9f, FontStyle.Regular);
            // Keeps the cursor in range. The list is never empty, because the constructor seeds
            // one frame and SetImageList always adds four or six.
            this.frameIndex %= this._imageList.Count;
            try
            {
                // A failed draw is logged and drawing continues, so the caller still gets a bitmap
                // with text.
                graphics.DrawImage(this._imageList[this.frameIndex], 0, -13);
            }
            catch (Exception exception)
            {
                ErrorHandler.WriteEventLog(" error en drawImage " + exception.ToString(), EventLogEntryType.Error);
            }
            graphics.DrawString(this.Numero.PadLeft(2, '0') + " " + this.Nombre, font, Brushes.DarkBlue, 5f, 173f);
            // This read of VolumenDisponible rebuilds _imageList after the frame has already been
            // drawn, so a change in level or delivery state appears from the next call; frameIndex
            // is not reset. The format prints zero and negative volumes as "0".
            graphics.DrawString("Volumen: " + String.Format("{0:######,###.###;0;0}", this.VolumenDisponible), font, Brushes.DarkBlue, 5f, 188f);
            font.Dispose();
            font = new Font("Arial", 11f, FontStyle.Bold);
            if (!this.IsUnknown & !this.DeliveryInProgress)
            {
                if (this.HasAlarms())
                {
                    // The overlay frame tracks the tank frame: frameIndex 0 to 3 use alarma0001 to
                    // alarma0004.
                    graphics.DrawImage(Resources.GetResource("alarma" + (this.frameIndex + 1).ToString().PadLeft(4, '0')), 0, -13);
                }
                // A zero result, meaning under 10% full or no capacity, is shown as "1%" rather
                // than "0%".
                if (this.GetPorcentaje() == 0)
                {
                    graphics.DrawString("1%", font, Brushes.WhiteSmoke, 102f, 72f);
                }
                else
                {
                    graphics.DrawString(Conversions.ToString(this.GetPorcentaje()) + "%", font, Brushes.WhiteSmoke, 102f, 72f);
                }
            }
            // Advanced after drawing so the next call shows the next frame; the modulo at the top
            // keeps it in range.
            this.frameIndex++;
            font.Dispose();
            graphics.Dispose();
            return bitmap;
        }

        /// <summary>
        /// Takes readings and status flags from tan but not Nombre, Numero, ClaveProducto,
        /// Capacidad, IsUnknown or Alarms, and leaves frameIndex alone so the animation carries on.
        /// Reading tan.VolumenDisponible rebuilds tan's frames, not this instance's. Any exception,
        /// such as from a null tan, is swallowed, and fields assigned before the failure keep their
        /// new values.
        /// </summary>
        public void Copy(Tanque tan)
        {
            try
            {
                this._productCode = tan.ProductCode;
                this._volumenDisponible = tan.VolumenDisponible;
                this._volumenAgua = tan.VolumenAgua;
                this._volumenTC = tan.VolumenTC;
                this._temperatura = tan.Temperatura;
                this._merma = Conversions.ToDouble(tan.Merma);
                this._height = tan.Height;
                this._DeliveryInProgress = tan.DeliveryInProgress;
                this._LeakTestInProgress = tan.LeakTestInProgress;
                this._InvalidFuelHeightAlarm = tan.InvalidFuelHeightAlarm;
            }
            catch (Exception)
            {
            }                        
        }

        /// <summary>
        /// A null Alarms list counts as no alarm. Only ProbeOutAlarm, GrossLeakTestFailAlarm,
        /// HighProductAlarm, HighWaterAlarm and LowProductAlarm return true; any other code, such
        /// as LeakAlarm or SuddenLossAlarm, is ignored.
        /// </summary>
        public bool HasAlarms()
        {
            if (this.Alarms == null)
                return false;

            foreach (TankAlarmType alarm in this.Alarms)
            {
                //hay alarmas que no son alarmas
                if (alarm == TankAlarmType.ProbeOutAlarm)
                    return true;
                if (alarm == TankAlarmType.GrossLeakTestFailAlarm)
                    return true;
                if (alarm == TankAlarmType.HighProductAlarm)
                    return true;
                if (alarm == TankAlarmType.HighWaterAlarm)
                    return true;
                if (alarm == TankAlarmType.LowProductAlarm)
                    return true;
            }
            return false;

        }

        public Boolean IsUnknown
        {
            get
            {
                return this._unknown;
            }
            set
            {
                this._unknown = value;
            }
        }

        /// <summary>
        /// Reads VolumenDisponible, so building this text also rebuilds _imageList.
        /// </summary>
        public override string ToString()
        {
            return "Numero: " + this.Numero + "\r\nNombre: " + this.Nombre + "\r\nClave: " + this.ClaveProducto + "\r\nCapacidad: " + Conversions.ToString(this.Capacidad) + "\r\nDisponible: " + Conversions.ToString(this.VolumenDisponible) + "\r\nTemperatura: " + Conversions.ToString(this.Temperatura) + "\r\n";
        }
    }
}
