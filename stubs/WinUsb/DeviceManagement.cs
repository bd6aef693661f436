// Stand-in for Windows' device-management calls (finding a device by its interface GUID, device-change
// notification and the WM_DEVICECHANGE constants). The clock's device path is its folder, named by the
// environment variable WINUSB_CLOCK_DIR (default: the folder "Clock" beside the program); the clock is
// present while that folder exists. Mono broadcasts no device changes, so no WM_DEVICECHANGE arrives:
// USBCommander's own search timer notices the clock's arrival.
using System;
using System.IO;
using System.Runtime.InteropServices;
using System.Windows.Forms;

namespace BRADEDEX.WinUSB
{
   public class DeviceManagement
   {
      public const int WM_DEVICECHANGE = 0x0219;
      public const int DBT_DEVICEARRIVAL = 0x8000;
      public const int DBT_DEVICEREMOVECOMPLETE = 0x8004;
      static readonly Guid ClockInterface = new Guid("fe231700-2406-4a12-a263-6a7b8000ce98");

      public static string ClockFolder => Path.GetFullPath(Environment.GetEnvironmentVariable("WINUSB_CLOCK_DIR")
         ?? Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Clock"));

      public bool FindDeviceFromGuid(Guid myGuid, ref string devicePathName)
      {
         devicePathName = ClockFolder;
         return myGuid == ClockInterface && Directory.Exists(devicePathName);
      }

      public bool RegisterForDeviceNotifications(string devicePathName, IntPtr formHandle, Guid classGuid, ref IntPtr deviceNotificationHandle)
      {
         deviceNotificationHandle = formHandle;
         return formHandle != IntPtr.Zero;
      }

      /// <summary>A device-change message names its device by a Unicode string at LParam.</summary>
      public bool DeviceNameMatch(Message m, string mydevicePathName)
      {
         return m.LParam != IntPtr.Zero && string.Equals(Marshal.PtrToStringUni(m.LParam), mydevicePathName, StringComparison.OrdinalIgnoreCase);
      }
   }
}
