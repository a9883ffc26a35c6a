/*
 * Drives an analog I/O card through port reads and writes at fixed offsets from BASE. init reads a
 * jumper byte into the range fields, and DAC turns a voltage into a clamped 12-bit code. The
 * remaining methods clock serial frames out one byte per bit: sbitd maps each bit to 0x81 or 0x01,
 * the EEPROM methods use BASE+24, and the calibration loaders use BASE+25 or BASE+26. CALWrite and
 * doCAL compute EEPROM addresses from the range fields, so init must run first, and both must see
 * the same jumper settings to address the same words.
 */
using System.Windows.Forms;
using AIOPC104Net;
using System.Threading;

namespace Sample0
{
    public class AIO16A
    {
        //library
        public int CardNum = 0;     //called by programs

        //internal use
        public uint BASE = 0x300;

        //Function
        public byte
            sbitd(uint data, ushort bit)
        {
            ushort m;
            // Returns 0x81 when the bit is set and 0x01 when it is clear, so bit 7 carries the
            // value and bit 0 stays set; for data 0x0005, bit 2 gives 0x81 and bit 1 gives 0x01.
            m = (ushort)(((data & (1 << bit)) == (1 << bit)) ? 0x81 : 0x01);
            return ((byte)m);
        }
        /// <summary>
        /// Filled only by init; until it runs they stay 0, which selects the 10.0 scale in DAC and
        /// the lowest EEPROM addresses in CALWrite and doCAL.
        /// </summary>
        public ushort
            jumpers, adrange, dacBrange, dacArange;

        public double
            DAC(ushort DACnum,  /*0~1*/
            double DACV)
        {
            int
            zmid;

            DACnum &= 0x01;
            // A nonzero range flag selects 5.0 full scale, otherwise 10.0; the cast truncates
            // toward zero, so 2.5 V on a 10.0 scale gives 2.5/10*4096 = 1024.
            zmid = (int)(DACV / ((((DACnum != 0) ? dacBrange : dacArange) != 0) ? 5.0 : 10.0) * 4096.0);
            // Clamps to the 12-bit range, so 12 V on a 10.0 scale (4915) becomes 4095 and negative
            // voltages become 0.
            if (zmid > 0x0FFF)
                zmid = 0x0FFF;
            else
                if (zmid < 0x0000)
                    zmid = 0x0000;

            // Channel 0 writes the 16-bit word to BASE+12 and channel 1 writes it to BASE+14.
            AIOPC104.OutPort(BASE + 12 + (uint)DACnum * 2, (ushort)zmid);
            // Returns the voltage the clamped code stands for, not the request; 12 V in the
            // clamped case above comes back as 4095/4096*10, about 9.9976.
            return ((double)(zmid / 4096.0 * ((((DACnum != 0) ? dacBrange : dacArange) != 0) ? 5.0 : 10.0)));
        }

        public void
            EEPROM_Enable()
        {
            // Same frame start and end as the write and read frames; it differs from
            // EEPROM_Disable only in the two 0x81 bytes sent as the fifth and sixth.
            AIOPC104.OutPortB(BASE + 24, 0x80);
            AIOPC104.OutPortB(BASE + 24, 0x81);
            AIOPC104.OutPortB(BASE + 24, 0x01);
            AIOPC104.OutPortB(BASE + 24, 0x01);
            AIOPC104.OutPortB(BASE + 24, 0x81);
            AIOPC104.OutPortB(BASE + 24, 0x81);
            AIOPC104.OutPortB(BASE + 24, 0x01);
            AIOPC104.OutPortB(BASE + 24, 0x01);
            AIOPC104.OutPortB(BASE + 24, 0x01);
            AIOPC104.OutPortB(BASE + 24, 0x01);
            AIOPC104.OutPortB(BASE + 24, 0x00);
        }
        public void
            EEPROM_Disable()
        {
            // Differs from EEPROM_Enable only in sending 0x01 where that method sends its fifth
            // and sixth bytes as 0x81.
            AIOPC104.OutPortB(BASE + 24, 0x80);
            AIOPC104.OutPortB(BASE + 24, 0x81);
            AIOPC104.OutPortB(BASE + 24, 0x01);
            AIOPC104.OutPortB(BASE + 24, 0x01);
            AIOPC104.OutPortB(BASE + 24, 0x01);
            AIOPC104.OutPortB(BASE + 24, 0x01);
            AIOPC104.OutPortB(BASE + 24, 0x01);
            AIOPC104.OutPortB(BASE + 24, 0x01);
            AIOPC104.OutPortB(BASE + 24, 0x01);
            AIOPC104.OutPortB(BASE + 24, 0x01);
            AIOPC104.OutPortB(BASE + 24, 0x00);
        }

        public void
            EEPROM_Write(uint addr, uint data)
        {
            // The four start bytes differ from EEPROM_Read's, where the third and fourth are
            // swapped.
            AIOPC104.OutPortB(BASE + 24, 0x80);
            AIOPC104.OutPortB(BASE + 24, 0x81);
            AIOPC104.OutPortB(BASE + 24, 0x01);

            AIOPC104.OutPortB(BASE + 24, 0x81);

            // Only address bits 5 to 0 are sent, most significant first, so addresses above 63
            // wrap; the addresses CALWrite uses stay at 19 or below.
            AIOPC104.OutPortB(BASE + 24, sbitd(addr, 5));
            AIOPC104.OutPortB(BASE + 24, sbitd(addr, 4));
            AIOPC104.OutPortB(BASE + 24, sbitd(addr, 3));
            AIOPC104.OutPortB(BASE + 24, sbitd(addr, 2));
            AIOPC104.OutPortB(BASE + 24, sbitd(addr, 1));
            AIOPC104.OutPortB(BASE + 24, sbitd(addr, 0));

            // Sends all 16 data bits most significant first; bits above 15 of data are ignored.
            AIOPC104.OutPortB(BASE + 24, sbitd(data, 15));
            AIOPC104.OutPortB(BASE + 24, sbitd(data, 14));
            AIOPC104.OutPortB(BASE + 24, sbitd(data, 13));
            AIOPC104.OutPortB(BASE + 24, sbitd(data, 12));
            AIOPC104.OutPortB(BASE + 24, sbitd(data, 11));
            AIOPC104.OutPortB(BASE + 24, sbitd(data, 10));
            AIOPC104.OutPortB(BASE + 24, sbitd(data, 9));
            AIOPC104.OutPortB(BASE + 24, sbitd(data, 8));
            AIOPC104.OutPortB(BASE + 24, sbitd(data, 7));
            AIOPC104.OutPortB(BASE + 24, sbitd(data, 6));
            AIOPC104.OutPortB(BASE + 24, sbitd(data, 5));
            AIOPC104.OutPortB(BASE + 24, sbitd(data, 4));
            AIOPC104.OutPortB(BASE + 24, sbitd(data, 3));
            AIOPC104.OutPortB(BASE + 24, sbitd(data, 2));
            AIOPC104.OutPortB(BASE + 24, sbitd(data, 1));
            AIOPC104.OutPortB(BASE + 24, sbitd(data, 0));
            AIOPC104.OutPortB(BASE + 24, 0x00);

            // Blocks the calling thread for 20 ms after each word, so CALWrite takes at least 80
            // ms.
            Thread.Sleep(20);
        }

        public uint
            EEPROM_Read(uint addr)
        {
            uint
                zmid;
            zmid = 0;

            {
                // Start bytes for a read, followed by the same six-bit address as a write.
                AIOPC104.OutPortB(BASE + 24, 0x80);
                AIOPC104.OutPortB(BASE + 24, 0x81);
                AIOPC104.OutPortB(BASE + 24, 0x81);
                AIOPC104.OutPortB(BASE + 24, 0x01);

                AIOPC104.OutPortB(BASE + 24, sbitd(addr, 5));
                AIOPC104.OutPortB(BASE + 24, sbitd(addr, 4));
                AIOPC104.OutPortB(BASE + 24, sbitd(addr, 3));
                AIOPC104.OutPortB(BASE + 24, sbitd(addr, 2));
                AIOPC104.OutPortB(BASE + 24, sbitd(addr, 1));
                AIOPC104.OutPortB(BASE + 24, sbitd(addr, 0));

                // Each read shifts the result left and brings in bit 7 of BASE+24 as the new low
                // bit, so 16 reads build a value from 0 to 0xFFFF with the first bit read ending
                // up as bit 15.
                zmid = (zmid << 1) | (ushort)(((AIOPC104.InPortB(BASE + 24)) & 0x80) == 0x80 ? 1 : 0);
                zmid = (zmid << 1) | (ushort)(((AIOPC104.InPortB(BASE + 24)) & 0x80) == 0x80 ? 1 : 0);
                zmid = (zmid << 1) | (ushort)(((AIOPC104.InPortB(BASE + 24)) & 0x80) == 0x80 ? 1 : 0);
                zmid = (zmid << 1) | (ushort)(((AIOPC104.InPortB(BASE + 24)) & 0x80) == 0x80 ? 1 : 0);
                zmid = (zmid << 1) | (ushort)(((AIOPC104.InPortB(BASE + 24)) & 0x80) == 0x80 ? 1 : 0);
                zmid = (zmid << 1) | (ushort)(((AIOPC104.InPortB(BASE + 24)) & 0x80) == 0x80 ? 1 : 0);
                zmid = (zmid << 1) | (ushort)(((AIOPC104.InPortB(BASE + 24)) & 0x80) == 0x80 ? 1 : 0);
                zmid = (zmid << 1) | (ushort)(((AIOPC104.InPortB(BASE + 24)) & 0x80) == 0x80 ? 1 : 0);
                zmid = (zmid << 1) | (ushort)(((AIOPC104.InPortB(BASE + 24)) & 0x80) == 0x80 ? 1 : 0);
                zmid = (zmid << 1) | (ushort)(((AIOPC104.InPortB(BASE + 24)) & 0x80) == 0x80 ? 1 : 0);
                zmid = (zmid << 1) | (ushort)(((AIOPC104.InPortB(BASE + 24)) & 0x80) == 0x80 ? 1 : 0);
                zmid = (zmid << 1) | (ushort)(((AIOPC104.InPortB(BASE + 24)) & 0x80) == 0x80 ? 1 : 0);
                zmid = (zmid << 1) | (ushort)(((AIOPC104.InPortB(BASE + 24)) & 0x80) == 0x80 ? 1 : 0);
                zmid = (zmid << 1) | (ushort)(((AIOPC104.InPortB(BASE + 24)) & 0x80) == 0x80 ? 1 : 0);
                zmid = (zmid << 1) | (ushort)(((AIOPC104.InPortB(BASE + 24)) & 0x80) == 0x80 ? 1 : 0);
                zmid = (zmid << 1) | (ushort)(((AIOPC104.InPortB(BASE + 24)) & 0x80) == 0x80 ? 1 : 0);
                AIOPC104.OutPortB(BASE + 24, 0x00);
            }
            // Callers in this class keep only the low 8 bits of this value.
            return (zmid);
        }

        public void
            CAL_ADC(byte M, byte B)
        {
            AIOPC104.OutPortB(BASE + 25, 0x80);	// get ready
            AIOPC104.OutPortB(BASE + 25, 0x01);
            AIOPC104.OutPortB(BASE + 25, 0x01);	// 0

            // Writes A_BCAL
            AIOPC104.OutPortB(BASE + 25, sbitd(B, 7));
            AIOPC104.OutPortB(BASE + 25, sbitd(B, 6));
            AIOPC104.OutPortB(BASE + 25, sbitd(B, 5));
            AIOPC104.OutPortB(BASE + 25, sbitd(B, 4));
            AIOPC104.OutPortB(BASE + 25, sbitd(B, 3));
            AIOPC104.OutPortB(BASE + 25, sbitd(B, 2));
            AIOPC104.OutPortB(BASE + 25, sbitd(B, 1));
            AIOPC104.OutPortB(BASE + 25, sbitd(B, 0));
            AIOPC104.OutPortB(BASE + 25, 0x00);

            // Pauses 1 ms between the B frame and the M frame; B is always sent before M.
            Thread.Sleep(1);

            AIOPC104.OutPortB(BASE + 25, 0x80);
            AIOPC104.OutPortB(BASE + 25, 0x01);
            AIOPC104.OutPortB(BASE + 25, 0x81);	// 1

            // Writes A_MCAL
            AIOPC104.OutPortB(BASE + 25, sbitd(M, 7));
            AIOPC104.OutPortB(BASE + 25, sbitd(M, 6));
            AIOPC104.OutPortB(BASE + 25, sbitd(M, 5));
            AIOPC104.OutPortB(BASE + 25, sbitd(M, 4));
            AIOPC104.OutPortB(BASE + 25, sbitd(M, 3));
            AIOPC104.OutPortB(BASE + 25, sbitd(M, 2));
            AIOPC104.OutPortB(BASE + 25, sbitd(M, 1));
            AIOPC104.OutPortB(BASE + 25, sbitd(M, 0));
            AIOPC104.OutPortB(BASE + 25, 0x00);
        }

        public void
            CAL_DAC(byte DACNum, byte M)
        {
            // zz is 1 when BASE+31 reads 0, so frames go to BASE+26 with 0x01 as the second byte;
            // otherwise they go to BASE+25 with 0x81.
            ushort
                zz = (ushort)((AIOPC104.InPortB(BASE + 31) == 0) ? 1 : 0);

            AIOPC104.OutPortB(BASE + 25 + zz, 0x80);	// get ready

            AIOPC104.OutPortB(BASE + 25 + zz, (byte)(zz != 0 ? 0x01 : 0x81));

            // Only bit 0 of DACNum is sent, so 2 selects the same channel as 0.
            AIOPC104.OutPortB(BASE + 25 + zz, sbitd(DACNum, 0));
            // Writes DAC_MCAL
            AIOPC104.OutPortB(BASE + 25 + zz, sbitd(M, 7));
            AIOPC104.OutPortB(BASE + 25 + zz, sbitd(M, 6));
            AIOPC104.OutPortB(BASE + 25 + zz, sbitd(M, 5));
            AIOPC104.OutPortB(BASE + 25 + zz, sbitd(M, 4));
            AIOPC104.OutPortB(BASE + 25 + zz, sbitd(M, 3));
            AIOPC104.OutPortB(BASE + 25 + zz, sbitd(M, 2));
            AIOPC104.OutPortB(BASE + 25 + zz, sbitd(M, 1));
            AIOPC104.OutPortB(BASE + 25 + zz, sbitd(M, 0));
            AIOPC104.OutPortB(BASE + 25 + zz, 0x00);
        }

        public void
            CALWrite(uint zAM, uint zAB, uint zDAM, uint zDBM)
        {
            // zAB goes to address adrange and zAM to adrange+8; with adrange 3, dacArange 1 and
            // dacBrange 0, the four words land at 3, 11, 17 and 18.
            EEPROM_Write(adrange, zAB);
            EEPROM_Write((uint)(adrange + 8), zAM);
            EEPROM_Write((uint)(dacArange + 16), zDAM);
            EEPROM_Write((uint)(dacBrange + 18), zDBM);
        }

        public void
            doCAL()
        {
            ushort
                gAB, gDAAB, gDABB, gAM;
            // Reads the same four addresses CALWrite writes and keeps their low bytes, so values
            // written there are applied here under the same jumper settings.
            gAB = (ushort)(EEPROM_Read(adrange) & 0xFF);
            gAM = (ushort)(EEPROM_Read((uint)(adrange + 8)) & 0xFF);
            gDAAB = (ushort)(EEPROM_Read((uint)(dacArange + 16)) & 0xFF);
            gDABB = (ushort)(EEPROM_Read((uint)(dacBrange + 18)) & 0xFF);
            // Loads DAC channel 0, then channel 1, then the ADC pair, with gAM sent as M and gAB
            // as B.
            CAL_DAC(0, (byte)gDAAB);
            CAL_DAC(1, (byte)gDABB);
            CAL_ADC((byte)gAM, (byte)gAB);
        }
        public void init()
        {
            // Bits 0 to 2 give adrange (0 to 7), bit 3 gives dacBrange and bit 4 gives dacArange;
            // 0x1B gives adrange 3 and both DAC flags set to 1.
            jumpers = AIOPC104.InPortB(BASE + 18);
            adrange = (ushort)(jumpers & 0x07);
            dacBrange = (ushort)((jumpers >> 3) & 0x01);
            dacArange = (ushort)((jumpers >> 4) & 0x01);
        }
    };


}
