// Waits for the clock, lists its files, reads the first to disk, writes it back as COPY_<name>, deletes the first once the copy is written.
using System;
using System.Windows.Forms;
using BRADEDEX.WinUSB;

static class Program
{
   [STAThread]
   static void Main()
   {
      var usb = new USBCommander();
      usb.DeviceAttached += (s, e) => { Console.WriteLine("DeviceAttached"); Application.ExitThread(); };
      if (!usb.DeviceConnected) { Console.WriteLine("Waiting for the clock..."); Application.Run(); }
      string[] files = usb.Read_Directory();
      Console.WriteLine("Files: " + string.Join(", ", files));
      if (files.Length == 0) return;
      string name = files[0];
      Console.WriteLine("Read " + name + " to disk: " + usb.Read_File(name, name));
      bool copied = usb.Write_File(name, "COPY_" + name);
      Console.WriteLine("Write COPY_" + name + ": " + copied);
      if (copied) Console.WriteLine("Delete " + name + ": " + usb.Delete_File(name));
   }
}
