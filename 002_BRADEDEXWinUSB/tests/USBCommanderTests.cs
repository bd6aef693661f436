// Each test gives the stand-in clock a store of its own: a new folder named by WINUSB_CLOCK_DIR.
using System;
using System.IO;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;
using BRADEDEX.WinUSB;
using Xunit;

/// <summary>
/// Dispose runs after each test: it disposes the commander that Clock made last, clears
/// WINUSB_CLOCK_BYTES so a size limit set by one test does not carry into the next, and deletes the
/// store with whatever the test left in it.
/// </summary>
public class USBCommanderTests : IDisposable
{
   readonly string store = Path.Combine(Path.GetTempPath(), "ClockTest" + Guid.NewGuid().ToString("N"));
   USBCommander usb;

   USBCommander Clock(params string[] files)
   {
      Directory.CreateDirectory(store);
      // The arguments are name and content pairs, so the count must be even. For example,
      // ("A.TXT", "hello") writes one five-byte file.
      for (int i = 0; i < files.Length; i += 2) File.WriteAllText(Path.Combine(store, files[i]), files[i + 1]);
      // The variable is set before the commander is built, so the new commander works on this
      // test's store.
      Environment.SetEnvironmentVariable("WINUSB_CLOCK_DIR", store);
      // The commander is kept in the field so Dispose can release it even when an assertion fails.
      return usb = new USBCommander();
   }

   public void Dispose()
   {
      usb?.Dispose();
      Environment.SetEnvironmentVariable("WINUSB_CLOCK_BYTES", null);
      if (Directory.Exists(store)) Directory.Delete(store, true);
   }

   [Fact]
   public void ReadsTheDirectory() =>
      Assert.Equal(new[] { "A.TXT", "RACE1.TXT" }, Clock("RACE1.TXT", "x", "A.TXT", "y").Read_Directory());

   [Fact]
   public void GetsFileInfo() => Assert.Equal(5, Clock("A.TXT", "hello").Get_File_Info("A.TXT"));

   [Fact]
   public void ReadsAString() => Assert.Equal("hello", Clock("A.TXT", "hello").Read_File_String("A.TXT"));

   [Fact]
   public void ReadsBinary()
   {
      var usb = Clock();
      File.WriteAllBytes(Path.Combine(store, "B.BIN"), new byte[] { 0, 1, 200, 255 });
      // Bytes such as 200 and 255 are not valid text on their own, so an exact match shows the
      // content is read as raw bytes.
      Assert.Equal(new byte[] { 0, 1, 200, 255 }, usb.Read_File_Binary("B.BIN"));
   }

   [Fact]
   public void ReadsToADestination()
   {
      // The file sits beside the store rather than inside it, so it never appears in the clock's
      // listing. The test deletes it itself because Dispose only removes the store.
      string destination = store + ".out";
      Assert.True(Clock("A.TXT", "race 1\r\n").Read_File("A.TXT", destination));
      Assert.Equal("race 1\r\n", File.ReadAllText(destination));
      File.Delete(destination);
   }

   [Fact]
   public void WritesAFile()
   {
      // The upload source also lies outside the store, so only the uploaded copy shows up inside
      // it.
      string source = store + ".in";
      File.WriteAllText(source, "new data");
      Assert.True(Clock().Write_File(source, "NEW.TXT"));
      Assert.Equal("new data", File.ReadAllText(Path.Combine(store, "NEW.TXT")));
      // a file that another program has open for reading uploads too
      using (File.Open(source, FileMode.Open, FileAccess.Read, FileShare.Read))
         Assert.True(usb.Write_File(source, "OPEN.TXT"));
      Assert.Equal("new data", File.ReadAllText(Path.Combine(store, "OPEN.TXT")));
      File.Delete(source);
   }

   [Fact]
   public void DeletesAFile()
   {
      Assert.True(Clock("A.TXT", "x").Delete_File("A.TXT"));
      Assert.False(File.Exists(Path.Combine(store, "A.TXT")));
   }

   [Fact]
   public void SetsTheTransferLength() => Assert.True(Clock().Set_Transfer_Length(4096));

   [Fact]
   public void AMissingFileIsNotThere()
   {
      var usb = Clock();
      // A missing file gives 0, null and false here rather than an exception.
      Assert.Equal(0, usb.Get_File_Info("NONE.TXT"));
      Assert.Null(usb.Read_File_Binary("NONE.TXT"));
      Assert.False(usb.Delete_File("NONE.TXT"));
   }

   [Fact]
   public void AFullStoreHasNotEnoughSpace()
   {
      // The limit must be set before Clock builds the commander. With 10 bytes and an 8-byte A.TXT
      // already stored, another 8 bytes cannot fit.
      Environment.SetEnvironmentVariable("WINUSB_CLOCK_BYTES", "10");
      var usb = Clock("A.TXT", "12345678");
      var said = new StringWriter();
      var console = Console.Out;
      Console.SetOut(said);
      // The upload source is the store's own A.TXT. The console is captured because the space
      // failure is reported there, not only by the false result.
      try { Assert.False(usb.Write_File(Path.Combine(store, "A.TXT"), "B.TXT")); }
      finally { Console.SetOut(console); }
      Assert.Contains("Not enough space", said.ToString());
      Assert.False(File.Exists(Path.Combine(store, "B.TXT")));
   }

   [Fact]
   public void TheExampleKeepsTheOriginalWhenTheCopyCannotBeWritten()
   {
      Environment.SetEnvironmentVariable("WINUSB_CLOCK_BYTES", "10");
      Clock("A.TXT", "12345678");
      string here = Environment.CurrentDirectory;
      // Main reads the file to disk under its own name in the current directory, so it runs in a
      // scratch folder that is removed afterwards.
      Environment.CurrentDirectory = Directory.CreateDirectory(store + ".run").FullName;
      // Main is private and static in the Example assembly, so it is reached by reflection. Since
      // the copy fails for space, Main must skip the delete.
      try { Type.GetType("Program, Example").GetMethod("Main", BindingFlags.Static | BindingFlags.NonPublic).Invoke(null, null); }
      finally { Environment.CurrentDirectory = here; Directory.Delete(store + ".run", true); }
      Assert.True(File.Exists(Path.Combine(store, "A.TXT")));
   }

   [Fact]
   public void DeviceAttachedFiresWhenTheFolderAppears()
   {
      Environment.SetEnvironmentVariable("WINUSB_CLOCK_DIR", store);
      usb = new USBCommander();
      bool attached = false;
      usb.DeviceAttached += (s, e) => attached = true;
      // The store folder does not exist yet, so the clock counts as absent until the next line
      // creates it.
      Assert.False(usb.DeviceConnected);
      Directory.CreateDirectory(store);
      // Application.DoEvents pumps messages so the event can arrive on this thread. The loop
      // checks every 20 ms and gives up after 10 seconds.
      for (var end = DateTime.Now.AddSeconds(10); !attached && DateTime.Now < end; Thread.Sleep(20)) Application.DoEvents();
      Assert.True(attached);
      Assert.True(usb.DeviceConnected);
   }
}
