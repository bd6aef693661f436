/*
 * Keeps an open WinUSB handle to one device and uses it to run file commands: read, write, delete,
 * file size, directory listing and transfer length. The device is found by a device interface GUID
 * in the constructor. Until it is found, a one-second timer keeps retrying. After that,
 * WM_DEVICECHANGE messages arriving at this form's window track removal and arrival, and raise
 * DeviceAttached or DeviceDetached. Each command starts an asynchronous 2-byte interrupt read,
 * sends its command bytes in a control write, then spins until the read callback sets a volatile
 * flag. Two zero status bytes mean accepted, and some commands then read a bulk reply the same
 * way.
 */
using System;
using System.Windows.Forms;
using System.IO;
using System.Text; 

namespace BRADEDEX.WinUSB
{
   public class USBCommander : System.Windows.Forms.Form
   {
      ///////////////////////////////////////////////////////////////////////////////////////////
      //7 Definitions delegates
      ///////////////////////////////////////////////////////////////////////////////////////////
      private delegate void ReadFromDeviceDelegate(byte pipeID, uint bufferLength, ref byte[] buffer, ref uint lengthTransferred, ref Boolean success);
      ///////////////////////////////////////////////////////////////////////////////////////////
      //7 Event definitions for application
      ///////////////////////////////////////////////////////////////////////////////////////////
      public event EventHandler<CommanderEventArgs> DeviceAttached;
      /// <summary>
      /// DeviceAttached is raised from the retry timer and on a matching arrival message;
      /// DeviceDetached is raised only on a matching removal message.
      /// </summary>
      public event EventHandler<CommanderEventArgs> DeviceDetached;

      ///////////////////////////////////////////////////////////////////////////////////////////
      //7 Definitions and public variables
      ///////////////////////////////////////////////////////////////////////////////////////////
      const int TIMEOUT = 10000;
      /// <summary>
      /// FindDeviceFromGuid searches for this interface GUID and notifications are registered for
      /// it; TIMEOUT above, in milliseconds, bounds each wait for a status reply or a 4-byte bulk
      /// reply.
      /// </summary>
      const string WINUSB_DEMO_GUID_STRING = "{fe231700-2406-4a12-a263-6a7b8000ce98}";
      /// <summary>
      /// Filled in through the ref argument of RegisterForDeviceNotifications.
      /// </summary>
      private IntPtr deviceNotificationHandle;
      private DeviceManagement myDeviceManagement;
      /// <summary>
      /// Saved on a successful open; DeviceNameMatch compares incoming device messages against it
      /// so only this device's arrival or removal is acted on.
      /// </summary>
      private String myDevicePathName;
      private WinUsbDevice myWinUsbDevice;
      /// <summary>
      /// Also acts as a gate: while it is true, FindMyDevice does nothing and returns true. Failed
      /// transfers and removal clear it so the next command reopens the device.
      /// </summary>
      private Boolean myDeviceDetected; //returns if the board is detected
      
      /// <summary>
      /// A Windows Forms timer, so its Tick runs on the thread that owns this form.
      /// </summary>
      private System.Windows.Forms.Timer _tmr_find_device = new System.Windows.Forms.Timer();

      /// <summary>
      /// Status reply from the interrupt pipe, written by GetReceivedInterruptData on a worker
      /// thread and read by the command methods after _b_interrupt_received turns true.
      /// </summary>
      private byte[] _by_interruptpipe_data = new byte[0];
      private volatile bool _b_interrupt_received = false;

      /// <summary>
      /// The same pair for the bulk-in pipe, written by GetReceivedBulkData; volatile lets the
      /// polling loops see the flag change made on the other thread.
      /// </summary>
      private volatile bool _b_data_received = false;
      private byte[] _by_datapipe_data = new byte[0];

      //device connected
      public bool DeviceConnected
      {
         get { return myDeviceDetected; }
      }

      public USBCommander()
      {
         myDeviceManagement = new DeviceManagement();
         myWinUsbDevice = new WinUsbDevice();         

         // FindMyDevice reads this.Handle, which creates the form's window handle, so
         // notifications have a window to arrive at even though the form is never shown here.
         if (this.FindMyDevice())
         {
            myDeviceDetected = true;
         }
         else
         {
            // Retry once per second, which is 1000 ms.
            _tmr_find_device.Interval = 1000;
            _tmr_find_device.Tick += new EventHandler(_tmr_find_device_Tick);
            _tmr_find_device.Enabled = true;
         }
      }

      void _tmr_find_device_Tick(object sender, EventArgs e)
      {
         // Stopped during the search and restarted only on failure, so the timer stays off for
         // good after the first success.
         _tmr_find_device.Enabled = false;
         if (this.FindMyDevice())
         {
            myDeviceDetected = true;
            CommanderEventArgs ey = new CommanderEventArgs(myWinUsbDevice);
            if (DeviceAttached != null) DeviceAttached(this, ey);
         }
         else
            _tmr_find_device.Enabled = true;
      }

      /////////////////////////////////////////////////////////////////////////////////////////
      //5 FindMyDevice                                                                      //
      /////////////////////////////////////////////////////////////////////////////////////////
      private Boolean FindMyDevice()
      {
         // Returns at once while the device is marked detected. Otherwise it searches by GUID,
         // opens a handle, then registers for notifications. InitializeDevice runs only if
         // registration succeeds, but the detected flag stays true either way.
         String    devicePathName = "";
         Boolean   myDeviceFound;
         Boolean   result;
         Guid      winUSBGuid;

         try
         {
            if (!myDeviceDetected)
            {
               // Convert WINUSB_DEMO Guid string to a Guid object.
               //
               winUSBGuid = new Guid(WINUSB_DEMO_GUID_STRING);

               // Find the device by its ClassGuid.
               //
               myDeviceFound = myDeviceManagement.FindDeviceFromGuid(winUSBGuid, ref devicePathName);

               // If the device is found, get a handle to the device.
               //   
               if (myDeviceFound == true)
               {

                  result = myWinUsbDevice.GetDeviceHandle(devicePathName);
                  if (result == true)
                  {
                     myDeviceDetected = true;

                     // Save the devicePathName for possible later use in exception handling.
                     //
                     myDevicePathName = devicePathName;
                  }
                  else
                  {
                     myDeviceDetected = false;
                     // A failed open still closes the handle so the next attempt starts from a
                     // closed state.
                     myWinUsbDevice.CloseDeviceHandle();
                  }
               }

               // Register to be notified of USB device attachment or removal.
               // 
               if (myDeviceDetected == true)
               {
                  // Passing this form's handle routes the device's WM_DEVICECHANGE messages to
                  // WndProc below.
                  result = myDeviceManagement.RegisterForDeviceNotifications(myDevicePathName, this.Handle, winUSBGuid, ref deviceNotificationHandle);
                  if (result == true)
                  {
                     myWinUsbDevice.InitializeDevice();
                  }
               }
            }
            
            return myDeviceDetected;
         }
         catch (Exception)
         {
            // Rethrowing with a bare throw keeps the original stack trace, so these catch blocks
            // do not change behaviour.
            throw;
         }
      }

      /////////////////////////////////////////////////////////////////////////////////////////
      //5 OnDeviceChange                                                                     //
      /////////////////////////////////////////////////////////////////////////////////////////
      internal void OnDeviceChange(Message m)
      {
         try
         {
            // Logs the event code in hex, for example 8000 for an arrival.
            System.Console.WriteLine(string.Format("m.WParam = {0:X}", m.WParam.ToInt32()));

            // WM_DEVICECHANGE message                     
            if (m.WParam.ToInt32() == DeviceManagement.DBT_DEVICEARRIVAL)
            {
               if (myDeviceManagement.DeviceNameMatch(m, myDevicePathName))
               {
                  System.Console.WriteLine("Device attached!");
                  // Removal clears the detected flag, so this call does a fresh search and open.
                  // DeviceAttached is raised whatever the result.
                  myDeviceDetected = FindMyDevice();
                  CommanderEventArgs ey = new CommanderEventArgs(myWinUsbDevice);
                  if (DeviceAttached != null) DeviceAttached(this, ey);
               }      
            }

            if (m.WParam.ToInt32() == DeviceManagement.DBT_DEVICEREMOVECOMPLETE)
            {
               if (myDeviceManagement.DeviceNameMatch(m, myDevicePathName))
               {
                  System.Console.WriteLine("Device detached!");                  
                  // Cleared before the handle is closed so any later command goes through a full
                  // reopen in FindMyDevice.
                  myDeviceDetected = false;
                  myWinUsbDevice.CloseDeviceHandle();
                  CommanderEventArgs ee = new CommanderEventArgs(myWinUsbDevice);
                  if (DeviceDetached != null) DeviceDetached(this, ee);
               }
            }
         }
         catch (Exception)
         {
            throw;
         }
      }

      /// <summary>
      /// executes a out transfer on the Control pipe
      /// </summary>
      /// <param name="buffer">contains the parameter for the transfer</param>
      private bool ControlOutTransfer(byte[] buffer)
      {
         bool b_success;

         // Callers have already started the interrupt read before calling this. Clearing the flags
         // and data here means their wait loops end only when a callback sets the flag after this
         // point.
         try
         {
            // reset all local copies of datapipe for interrupt
            _b_interrupt_received = false;
            _by_interruptpipe_data = null;

            _b_data_received = false;
            _by_datapipe_data = null;

            // Reopens the device if the flag was cleared; if that fails, nothing is sent and false
            // is returned.
            myDeviceDetected = FindMyDevice();

            if (myDeviceDetected)
            {
               // The command bytes go out as the data stage of a control write; the other
               // arguments are fixed for every command.
               b_success = myWinUsbDevice.Do_Control_Write_Transfer(buffer, 0x21, 0x00, 0x0000, 0);

               // On failure the detected flag is cleared so the next command reopens the handle.
               if (b_success)
               {
                  return true;
               }
               else myDeviceDetected = false;
            }

            return false;
         }
         catch (Exception)
         {
            throw;
         }        
      }

      /// <summary>
      /// callback routine for the interrupt read transfer
      /// </summary>
      private void GetReceivedInterruptData(IAsyncResult ar)
      {
         // Runs on a worker thread when the asynchronous interrupt read ends. EndInvoke hands back
         // the ref values the read method set, or rethrows its exception.
         uint transferred = 0;
         byte[] buffer = null;
         Boolean success = false;

         try
         {
            // Array.Resize on a null reference creates a new array of the requested size, e.g. a
            // 2-byte reply gives a fresh 2-byte array.
            _by_interruptpipe_data = null;

            USBCommander.ReadFromDeviceDelegate myReadFromDeviceDelegate = (USBCommander.ReadFromDeviceDelegate)ar.AsyncState;
            myReadFromDeviceDelegate.EndInvoke(ref buffer, ref transferred, ref success, ar);

            // If the read fails, the flag stays false so the waiting command times out, and
            // detection is cleared for a reopen.
            if (ar.IsCompleted && success)
            {
               // Copies buffer.Length bytes, not the transferred count; the flag is set only after
               // the copy.
               Array.Resize(ref _by_interruptpipe_data, buffer.Length);
               Array.Copy(buffer, _by_interruptpipe_data, buffer.Length);
               _b_interrupt_received = true;
            }
            else myDeviceDetected = false;
         }
         catch (Exception)
         {
            throw;
         }
      }

      /// <summary>
      /// First asks for the size with Get_File_Info, which is a full command exchange of its own.
      /// It then sends command 0x01 with the length-prefixed name and, once accepted, reads exactly
      /// that many bytes over bulk with a 100000 ms limit. A size of 0, a failed write, a timeout
      /// or a non-zero status returns null.
      /// </summary>
      private byte[] _Read_File(string Filename)
      {
         int filesize = Get_File_Info(Filename);
         if (filesize > 0)
         {
            // Layout is command, name length, name bytes: "a.txt" gives 7 bytes {0x01, 5, 'a',
            // '.', 't', 'x', 't'}.
            byte[] buffer = new byte[Filename.Length + 2];
            buffer[0] = 0x01; //read File
            // The length is cut to one byte and each char to its low 8 bits, so a 256-character
            // name sends a length of 0.
            buffer[1] = (byte)Filename.Length;
            for (int i = 0; i < Filename.Length; i++)
            {
               buffer[i + 2] = (byte)Filename[i];
            }
            //start the INT transfer to read the answer
            ReadDataViaInterruptTransfer();

            if (ControlOutTransfer(buffer))
            {
               DateTime dt_start = DateTime.Now;
               while (!_b_interrupt_received && !_timeout(dt_start, TIMEOUT)) ;
               if (_timeout(dt_start, TIMEOUT)) return null;
               // Both status bytes zero means the device accepted the command; any other pair
               // falls through to null.
               if (_by_interruptpipe_data[0] == 0 && _by_interruptpipe_data[1] == 0)
               {
                  dt_start = DateTime.Now;
                  //start reading bulk
                  ReadDataViaBulkTransfer((uint)filesize);
                  while (!_b_data_received && !_timeout(dt_start, 100000)) ;
                  // If no bulk data arrives within the limit, the flag stays false and the
                  // returned field is normally still the null that ControlOutTransfer stored.
                  return _by_datapipe_data;
               }
            }
         }
         return null;
      }

      public byte[] Read_File_Binary(string Filename)
      {
         return _Read_File(Filename);
      }

      /// <summary>
      /// Bytes above 0x7F decode as '?'. A failed or zero-size read yields "", so the two cannot be
      /// told apart here.
      /// </summary>
      public string Read_File_String(string Filename)
      {
         byte[] buffer_old = _Read_File(Filename);
         if (buffer_old != null)
            return Encoding.ASCII.GetString(buffer_old);
         return "";
      }

      /// <summary>
      /// Sends command 0x03 with the length-prefixed name. On acceptance it reads 4 bytes
      /// little-endian: {0x10, 0x27, 0x00, 0x00} gives 0x2710 = 10000. Every failure returns 0, and
      /// a top byte of 0x80 or more gives a negative size, which _Read_File rejects.
      /// </summary>
      public int Get_File_Info(string Filename)
      {
         byte[] buffer = new byte[Filename.Length + 2];
         buffer[0] = 0x03; //get file info
         buffer[1] = (byte)Filename.Length;
         for (int i = 0; i < Filename.Length; i++)
         {
            buffer[i + 2] = (byte)Filename[i];
         }
         //start the INT transfer to read the answer
         ReadDataViaInterruptTransfer();

         if (ControlOutTransfer(buffer))
         {
            DateTime dt_start = DateTime.Now;
            while (!_b_interrupt_received && !_timeout(dt_start, TIMEOUT)) ;
            if (_timeout(dt_start, TIMEOUT)) return 0;
            if (_by_interruptpipe_data[0] == 0 && _by_interruptpipe_data[1] == 0)
            {
               //start reading bulk
               dt_start = DateTime.Now;
               ReadDataViaBulkTransfer(4);
               while (!_b_data_received && !_timeout(dt_start, TIMEOUT)) ;
               if (!_b_data_received) return 0;
               return (_by_datapipe_data[3] << 24) | (_by_datapipe_data[2] << 16) | (_by_datapipe_data[1] << 8) | _by_datapipe_data[0];
            }
         }
         return 0;
      }

      /// <summary>
      /// returns true if timeout occured
      /// </summary>
      private bool _timeout(DateTime dt_start, int ms)
      {
         // True once the current time passes start + ms; e.g. start 12:00:00.000 with 10000 ms
         // expires after 12:00:10.000.
         if (DateTime.Now > dt_start.AddMilliseconds(ms))
            return true;
         else return false;
      }

      /// <summary>
      /// read file from the device
      /// </summary>
      /// <returns>true if successfull</returns>
      public bool Read_File(string Filename, string Destination)
      {
         byte[] buffer_old = _Read_File(Filename);
         if (buffer_old != null)
         {
            // StreamWriter(path) overwrites the destination and writes UTF-8, so the ASCII text
            // produces one output byte per input byte, with non-ASCII bytes already turned into
            // '?'.
            TextWriter tw = new StreamWriter(Destination);
            tw.Write(Encoding.ASCII.GetString(buffer_old));
            tw.Close();
            return true;
         }
         else
         {
            return false;
         }
      }

      /// <summary>
      /// Command 0x04 goes in a 2-byte buffer whose second byte is zero. After acceptance, three
      /// bulk reads follow: a 4-byte section size, a 4-byte file count, then the section itself. No
      /// status reply gives an empty array; other failures give null.
      /// </summary>
      public string[] Read_Directory()
      {
         string[] filenames = new string[0];
         //start the INT transfer to read the answer
         ReadDataViaInterruptTransfer();

         byte[] buffer = new byte[2];
         buffer[0] = 0x04; //detect number of Files
         if (ControlOutTransfer(buffer))
         {
            DateTime dt_start = DateTime.Now;
            while (!_b_interrupt_received && !_timeout(dt_start, TIMEOUT)) ;
            if (!_b_interrupt_received) return new string[0];
            if (_by_interruptpipe_data[0] == 0 && _by_interruptpipe_data[1] == 0)
            {
               //start reading bulk
               dt_start = DateTime.Now;
               // ReadDataViaBulkTransfer clears the data flag, so each of the three successive
               // reads waits for its own reply in the shared field.
               ReadDataViaBulkTransfer(4);
               while (!_b_data_received && !_timeout(dt_start, TIMEOUT)) ;
               if (!_b_data_received) return null;
               int filesizeSection = (_by_datapipe_data[3] << 24) | (_by_datapipe_data[2] << 16) | (_by_datapipe_data[1] << 8) | _by_datapipe_data[0];
               dt_start = DateTime.Now;
               ReadDataViaBulkTransfer(4);
               while (!_b_data_received && !_timeout(dt_start, TIMEOUT)) ;
               if (!_b_data_received) return null;
               int numberOfFiles = (_by_datapipe_data[3] << 24) | (_by_datapipe_data[2] << 16) | (_by_datapipe_data[1] << 8) | _by_datapipe_data[0];
               // A value with its top bit set reads as negative and is rejected before the cast to
               // uint.
               if (filesizeSection < 0 || numberOfFiles < 0) return null;
               dt_start = DateTime.Now;
               ReadDataViaBulkTransfer((uint)filesizeSection);
               while (!_b_data_received && !_timeout(dt_start, 100000)) System.Threading.Thread.Sleep(1);
               if (!_b_data_received) return null;
               int pos = 0;
               // Each entry is a length byte followed by that many characters: section {3, 'a',
               // 'b', 'c', 1, 'x'} with a count of 2 gives {"abc", "x"}.
               for (int i = 0; i < numberOfFiles; i++)
               {
                  string temp = "";
                  // These two checks stop parsing when the count promises more entries than the
                  // section holds; the names parsed so far are returned.
                  if (pos >= _by_datapipe_data.Length) break;
                  int length = _by_datapipe_data[pos++];
                  if (length > _by_datapipe_data.Length - pos) break;
                  for (int c = 0; c < length; c++) temp += (char)_by_datapipe_data[pos++];
                  Array.Resize(ref filenames, filenames.Length + 1);
                  filenames[filenames.Length - 1] = temp;
               }
               return filenames;
            }
         }
         return null;
      }

      /// <summary>
      /// The header is command 0x02, the local file size as 4 little-endian bytes, then the
      /// length-prefixed name. A 1000-byte file sends {0xE8, 0x03, 0x00, 0x00}, and only the low 32
      /// bits of the length are sent. FileInfo.Length throws if FileLocation does not exist.
      /// </summary>
      public bool Write_File(string FileLocation, string Filename)
      {
         FileInfo fi = new FileInfo(FileLocation);         
         
         byte[] buffer = new byte[Filename.Length + 6];
         buffer[0] = 0x02; //Write File
         buffer[1] = (byte)fi.Length;
         buffer[2] = (byte)(fi.Length >> 8);
         buffer[3] = (byte)(fi.Length >> 16);
         buffer[4] = (byte)(fi.Length >> 24);
         buffer[5] = (byte)Filename.Length;
         for (int i = 0; i < Filename.Length; i++)
         {
            buffer[i + 6] = (byte)Filename[i];
         }
         //start the INT transfer to read the answer
         ReadDataViaInterruptTransfer();
         if (ControlOutTransfer(buffer))
         {
            DateTime dt_start = DateTime.Now;
            while (!_b_interrupt_received && !_timeout(dt_start, TIMEOUT)) ;
            if (_timeout(dt_start, TIMEOUT)) return false;
            if (_by_interruptpipe_data[0] == 0 && _by_interruptpipe_data[1] == 0)
            {
               // After acceptance, the whole local file is read into memory and pushed out in one
               // bulk send; true is returned after the send call.
               FileStream fs1 = File.Open(FileLocation, FileMode.Open, FileAccess.Read, FileShare.ReadWrite);
               byte[] buffer2 = new byte[fs1.Length];
               fs1.Read(buffer2, 0, (int)fs1.Length);
               myWinUsbDevice.SendViaBulkTransfer(ref buffer2, (uint)fs1.Length);
               fs1.Close();
               return true;
            }
            // Status {0x00, 0x21} and {0x00, 0x41} are only logged; they return false like any
            // other non-zero status.
            if (_by_interruptpipe_data[0] == 0 && _by_interruptpipe_data[1] == 0x21)
            {
               Console.WriteLine("memory allocation failed");
               return false;
            }
            else if (_by_interruptpipe_data[0] == 0 && _by_interruptpipe_data[1] == 0x41)
            {
               Console.WriteLine("Not enough space");
               return false;
            }
         }
         return false;
      }

      /// <summary>
      /// Command 0x06 with the length-prefixed name; it has no bulk phase, and true means the
      /// device replied with two zero status bytes within TIMEOUT.
      /// </summary>
      public bool Delete_File(string Filename)
      {
         byte[] buffer = new byte[Filename.Length + 2];
         buffer[0] = 0x06; //Delete File
         buffer[1] = (byte)Filename.Length;
         for (int i = 0; i < Filename.Length; i++)
         {
            buffer[i + 2] = (byte)Filename[i];
         }
         //start the INT transfer to read the answer
         ReadDataViaInterruptTransfer();
         if (ControlOutTransfer(buffer))
         {
            DateTime dt_start = DateTime.Now;
            while (!_b_interrupt_received  && !_timeout(dt_start, TIMEOUT));
            if (_timeout(dt_start, TIMEOUT)) return false;
            if (_by_interruptpipe_data[0] == 0 && _by_interruptpipe_data[1] == 0)
            {
               return true;
            }
         }
         return false;
      }

      /// <summary>
      /// Command 0x05 followed by the value as 4 little-endian bytes: 512 sends {0x05, 0x00, 0x02,
      /// 0x00, 0x00}.
      /// </summary>
      public bool Set_Transfer_Length(uint Transferlength)
      {
         byte[] buffer = new byte[5];
         buffer[0] = 0x05; //set transferlength
         buffer[1] = (byte)Transferlength;
         buffer[2] = (byte)(Transferlength >> 8);
         buffer[3] = (byte)(Transferlength >> 16);
         buffer[4] = (byte)(Transferlength >> 24);
         //start the INT transfer to read the answer
         ReadDataViaInterruptTransfer();
         if (ControlOutTransfer(buffer))
         {
            DateTime dt_start = DateTime.Now;
            while (!_b_interrupt_received && !_timeout(dt_start, TIMEOUT));
            if (_timeout(dt_start, TIMEOUT)) return false;
            if (_by_interruptpipe_data[0] == 0 && _by_interruptpipe_data[1] == 0)
            {
               return true;
            }
         }
         return false;
      }

      private void ReadDataViaInterruptTransfer()
      {
         byte[] buffer = new byte[2];
         uint transferred = 0;
         uint length = 2;
         Boolean success = false;

         try
         {
            _b_interrupt_received = false;
            // The delegate type, declared at the top of the class, matches the read methods so
            // they can run asynchronously through BeginInvoke. The ref outputs come back only
            // through EndInvoke in the callback.
            USBCommander.ReadFromDeviceDelegate myReadFromDeviceDelegate = new USBCommander.ReadFromDeviceDelegate(myWinUsbDevice.ReadViaInterruptTransfer);

            // Returns at once. The delegate is passed as the async state so
            // GetReceivedInterruptData can fetch it and call EndInvoke on that same instance.
            myReadFromDeviceDelegate.BeginInvoke(myWinUsbDevice.myDevInfo.interruptInPipe, length, ref buffer, ref transferred, ref success,
                                                new AsyncCallback(GetReceivedInterruptData), myReadFromDeviceDelegate);
         }
         catch (Exception)
         {
            throw;
         }
      }

      /// <summary>
      /// Same pattern as the interrupt read, on the bulk-in pipe with a Length-byte buffer; Length
      /// 0 asks for an empty read.
      /// </summary>
      private void ReadDataViaBulkTransfer(uint Length)
      {
         byte[] buffer = new byte[Length];
         uint transferred = 0;
         Boolean success = false;
         
         _b_data_received = false;

         USBCommander.ReadFromDeviceDelegate myReadFromDeviceDelegate = new USBCommander.ReadFromDeviceDelegate(myWinUsbDevice.ReadViaBulkTransfer);

         try
         {
            myReadFromDeviceDelegate.BeginInvoke(myWinUsbDevice.myDevInfo.bulkInPipe, Length, ref buffer, ref transferred, ref success,
                                                new AsyncCallback(GetReceivedBulkData), myReadFromDeviceDelegate);
         }
         catch (Exception)
         {
            throw;
         }
      }


      /// <summary>
      /// Mirror of GetReceivedInterruptData for the bulk pipe: it copies the result into
      /// _by_datapipe_data before setting _b_data_received, and on failure clears detection
      /// instead.
      /// </summary>
      private void GetReceivedBulkData(IAsyncResult ar)
      {
         uint transferred = 0;
         byte[] buffer;
         Boolean success = false;

         try
         {
            buffer = null;

            USBCommander.ReadFromDeviceDelegate myReadFromDeviceDelegate = (USBCommander.ReadFromDeviceDelegate)ar.AsyncState;
            myReadFromDeviceDelegate.EndInvoke(ref buffer, ref transferred, ref success, ar);

            if (ar.IsCompleted && success)
            {
               Array.Resize(ref _by_datapipe_data, buffer.Length);
               Array.Copy(buffer, _by_datapipe_data, buffer.Length);
               _b_data_received = true;
            }
            else myDeviceDetected = false;
         }
         catch (Exception)
         {
            throw;
         }
      }


      /////////////////////////////////////////////////////////////////////////////////////////
      //5 WndProc                                                                            //
      /////////////////////////////////////////////////////////////////////////////////////////
      protected override void WndProc(ref Message m)
      {
         try
         {
            // The OnDeviceChange routine processes WM_DEVICECHANGE messages.
            if (m.Msg == DeviceManagement.WM_DEVICECHANGE)
            {
               // Device-change messages are handled first; base.WndProc still runs for every
               // message so default form handling continues.
               OnDeviceChange(m);
            }
            base.WndProc(ref m);
         }
         catch (Exception)
         {
            throw;
         }
      }
   }

   /// <summary>
   /// Passes the commander's single WinUsbDevice instance to handlers, so attach and detach events
   /// carry the same object.
   /// </summary>
   public class CommanderEventArgs : EventArgs
   {
      // the device which the event is realtes to
      private WinUsbDevice m_device;

      //keep one specific item
      public CommanderEventArgs(WinUsbDevice M1Device)
      {
         m_device = M1Device;
      }

      public WinUsbDevice M1Device
      {
         get { return m_device; }
         set { m_device = value; }
      }

   }
}
