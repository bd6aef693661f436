// Stand-in for the WinUSB calls on an opened device (pipe reads and writes, control transfers); the
// device at the other end is the stand-in clock (Clock.cs), reached by its folder path.
using System.IO;

namespace BRADEDEX.WinUSB
{
   public class WinUsbDevice
   {
      public class DeviceInfo
      {
         public byte interruptInPipe, bulkInPipe, bulkOutPipe;
      }

      public DeviceInfo myDevInfo = new DeviceInfo();
      private Clock clock;

      public bool GetDeviceHandle(string devicePathName)
      {
         clock = Directory.Exists(devicePathName) ? new Clock(devicePathName) : null;
         return clock != null;
      }

      public void CloseDeviceHandle()
      {
         clock = null;
      }

      public bool InitializeDevice()
      {
         myDevInfo.interruptInPipe = 0x81;
         myDevInfo.bulkInPipe = 0x82;
         myDevInfo.bulkOutPipe = 0x02;
         return clock != null;
      }

      /// <summary>A class request to the interface (0x21), request 0, carries a command to the clock.</summary>
      public bool Do_Control_Write_Transfer(byte[] dataStage, byte requestType, byte request, ushort value, ushort index)
      {
         Clock c = clock;
         return c != null && requestType == 0x21 && request == 0 && c.Command(dataStage);
      }

      public void ReadViaInterruptTransfer(byte pipeID, uint bufferLength, ref byte[] buffer, ref uint bytesRead, ref bool success)
      {
         ReadPipe(pipeID, bufferLength, ref buffer, ref bytesRead, ref success);
      }

      public void ReadViaBulkTransfer(byte pipeID, uint bufferLength, ref byte[] buffer, ref uint bytesRead, ref bool success)
      {
         ReadPipe(pipeID, bufferLength, ref buffer, ref bytesRead, ref success);
      }

      /// <summary>Waits, as WinUSB does with no pipe timeout, until the clock has sent bufferLength bytes.</summary>
      private void ReadPipe(byte pipeID, uint bufferLength, ref byte[] buffer, ref uint bytesRead, ref bool success)
      {
         Clock c = clock;
         byte[] data = c == null ? null
            : pipeID == myDevInfo.interruptInPipe ? c.Take(c.InterruptIn, (int)bufferLength)
            : pipeID == myDevInfo.bulkInPipe ? c.Take(c.BulkIn, (int)bufferLength) : null;
         success = data != null;
         bytesRead = success ? (uint)data.Length : 0;
         if (success) buffer = data;
      }

      public bool SendViaBulkTransfer(ref byte[] buffer, uint bytesToWrite)
      {
         Clock c = clock;
         return c != null && c.Receive(buffer, bytesToWrite);
      }
   }
}
