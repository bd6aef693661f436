// Stand-in for the race clock itself: its file store is a folder, and WINUSB_CLOCK_BYTES (default
// 1048576) is the store's size. Each command (first byte 0x01 read, 0x02 write, 0x03 file info,
// 0x04 directory, 0x05 transfer length, 0x06 delete) is answered with two status bytes on the
// interrupt pipe: 0 0 done, 0 1 no such file or bad request, 0 0x21 the file could not be made,
// 0 0x41 not enough space. Sizes, the directory and file bytes go on the bulk pipe, little-endian.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Threading;

namespace BRADEDEX.WinUSB
{
   internal class Clock
   {
      public readonly List<byte> InterruptIn = new List<byte>(), BulkIn = new List<byte>();
      private readonly string folder;
      private readonly long capacity = long.Parse(Environment.GetEnvironmentVariable("WINUSB_CLOCK_BYTES") ?? "1048576");
      private string writing;
      private uint writeSize, transferLength = 64;

      public Clock(string folder)
      {
         this.folder = folder;
      }

      public bool Command(byte[] c)
      {
         if (!Directory.Exists(folder)) return false;
         lock (this) BulkIn.Clear();
         byte status;
         try { status = Answer(c); }
         catch (Exception e) when (e is IOException || e is UnauthorizedAccessException) { status = (byte)(c[0] == 0x02 ? 0x21 : 1); }
         Put(InterruptIn, new byte[] { 0, status });
         return true;
      }

      private byte Answer(byte[] c)
      {
         switch (c[0])
         {
            case 0x01:
            case 0x03:
               string path = Path.Combine(folder, Name(c, 1));
               if (!File.Exists(path)) return 1;
               byte[] data = File.ReadAllBytes(path);
               Put(BulkIn, c[0] == 0x01 ? data : Le(data.Length));
               return 0;
            case 0x02: // the file's bytes follow on the bulk-out pipe
               string name = Name(c, 5);
               long used = new DirectoryInfo(folder).GetFiles().Where(f => f.Name != name).Sum(f => f.Length);
               if (used + U32(c, 1) > capacity) return 0x41;
               File.Create(Path.Combine(folder, name)).Dispose();
               writing = name;
               writeSize = U32(c, 1);
               return 0;
            case 0x04: // section length, file count, then each name as a length byte and its characters
               var names = new DirectoryInfo(folder).GetFiles().Select(f => f.Name).OrderBy(n => n, StringComparer.Ordinal).ToList();
               var section = names.SelectMany(n => new[] { (byte)n.Length }.Concat(n.Select(ch => (byte)ch))).ToArray();
               Put(BulkIn, Le(section.Length).Concat(Le(names.Count)).Concat(section).ToArray());
               return 0;
            case 0x05:
               if (U32(c, 1) == 0) return 1;
               transferLength = U32(c, 1);
               return 0;
            case 0x06:
               string doomed = Path.Combine(folder, Name(c, 1));
               if (!File.Exists(doomed)) return 1;
               File.Delete(doomed);
               return 0;
         }
         return 1;
      }

      /// <summary>Bulk-out: the bytes of the file announced by the last write command, stored in blocks of the transfer length.</summary>
      public bool Receive(byte[] buffer, uint length)
      {
         if (writing == null || length != writeSize || !Directory.Exists(folder)) return false;
         using (var fs = new FileStream(Path.Combine(folder, writing), FileMode.Create))
            for (uint done = 0; done < length; done += transferLength)
               fs.Write(buffer, (int)done, (int)Math.Min(transferLength, length - done));
         writing = null;
         return true;
      }

      /// <summary>Waits until the pipe holds count bytes and takes them; null once the clock is gone.</summary>
      public byte[] Take(List<byte> pipe, int count)
      {
         lock (this)
         {
            while (pipe.Count < count)
            {
               if (!Directory.Exists(folder)) return null;
               Monitor.Wait(this, 200);
            }
            byte[] data = pipe.GetRange(0, count).ToArray();
            pipe.RemoveRange(0, count);
            return data;
         }
      }

      private void Put(List<byte> pipe, byte[] data)
      {
         lock (this)
         {
            pipe.AddRange(data);
            Monitor.PulseAll(this);
         }
      }

      private static string Name(byte[] c, int at) => new string(c.Skip(at + 1).Take(c[at]).Select(b => (char)b).ToArray());
      private static uint U32(byte[] c, int at) => (uint)(c[at] | c[at + 1] << 8 | c[at + 2] << 16 | c[at + 3] << 24);
      private static byte[] Le(int v) => new[] { (byte)v, (byte)(v >> 8), (byte)(v >> 16), (byte)(v >> 24) };
   }
}
