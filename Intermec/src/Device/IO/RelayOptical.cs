using System;
using System.IO;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using System.Threading;
using System.ComponentModel;

namespace Intermec.Device.IO
{
	/// <summary>
	/// Exception that the Intermec.Device.IO can thrown
	/// </summary>
    public class RelayOpticalException : System.Exception {
        #region Private Fields
        private int _Result;
        #endregion
        public RelayOpticalException( int NativeResult, string Message ) : base(Message) {
            _Result = NativeResult;
        }
    }
	/// <summary>
	/// Implementation of Optical Relay
	/// </summary>
	public class RelayOptical : Component
	{
		/// <summary>
		/// This is the software copy of the last relay mask sent. The Relay getters read this
		/// field, never the board.
		/// </summary>
		private ushort iRelays = 0;

        private System.Threading.Thread workerThread=null;
		
		private uint gRefreshTime = 0; //0 == no notification 

        /// <summary>
        /// Written under the Synchronized add/remove accessors. The polling thread reads it without
        /// taking that lock.
        /// </summary>
        private Intermec.Device.IO.OptoChangeEventHandler optoChangeHandler=null;
        						
        /// Different types of relays that can be turned ON / OFF
        public enum OptoRelaySelect
        {
            Num0 = 0x01, Num1 = 0x02, Num2 = 0x04,
            Num3 = 0x08, Num4 = 0x10, Num5 = 0x20,
            Num6 = 0x40, Num7 = 0x80, Num8 = 0x0100,
            Num9 = 0x0200, Num10 = 0x0400, Num11 = 0x0800,
            Num12 = 0x1000, Num13 = 0x2000, Num14 = 0x4000,
            Num15 = 0x8000
        }

		#region Native call		

		/// <summary>
		/// Open and initialize OptoRelay driver
		/// </summary>
		/// <param name="iRefreshTime">Optical refreash in tenth of seconds if value 1 thru 9, then 10 is used, 0 value does no notification (default)</param>
		/// <returns>less then zero on error</returns>
		[DllImport("ITCRelayOptical.dll")]
		extern private static uint ITCOptoOpen(uint iRefreshTime);

		/// <summary>
		/// Stop all Opto and relay operations
		/// </summary>
		/// <returns>less then zero on error</returns>
		[DllImport("ITCRelayOptical.dll")]
		extern private static uint ITCOptoClose();
		/// <summary>
        /// Sets the relays as defined iBitMask
		/// </summary>
		/// <param name="iBitMask">Unsigned 16 bit value where each individual bit corresponds to a relay value of 1 means energize the relay and a 0 relax it</param>
		/// <returns>less then zero on error</returns>
		[DllImport("ITCRelayOptical.dll")]
		extern private static uint ITCSetRelays(ushort iBitMask);

		/// <summary>
        /// Gets the current state of the 16 relays in iBitMask
		/// </summary>
		/// <param name="iBitMask">Unsigned 16 bit value where each individual bit corresponds to a relay value of 1 means energize the relay and a 0 relax it</param>
		/// <returns>less then zero on error</returns>
		[DllImport("ITCRelayOptical.dll")]
		extern private static uint ITCGetRelays(ref ushort iBitMask);

		/// <summary>
		/// Gets the current state of the 16 optical sensors in iBitMask
		/// </summary>
		/// <param name="iBitMask">Unsigned 16 bit value where each individual bit corresponds to an optical sensor</param>
		/// <param name="iChangedMask">Boolean mask showing which of the 16 input sensors has changed</param>
		/// <returns>less then zero on error</returns>
		[DllImport("ITCRelayOptical.dll")]
		extern private static uint ITCGetAllOpto(ref ushort iBitMask, ref ushort iChangedMask);

		[DllImport("ITCRelayOptical.dll")]
		extern internal static void SetWindowHandle(IntPtr pthWnd);

		/// <summary>
		/// Event that is generated when the state of one or more optical sensors changes
		/// </summary>
		public event OptoChangeEventHandler OptoChange
		{
			// Synchronized locks the instance, so concurrent subscribers cannot lose each other's
			// handlers in Combine.
			[MethodImpl( MethodImplOptions.Synchronized )]
			add
			{
				optoChangeHandler = ( OptoChangeEventHandler )Delegate.Combine( optoChangeHandler, value );
			}
			[MethodImpl( MethodImplOptions.Synchronized )]
			remove
			{
				optoChangeHandler = ( OptoChangeEventHandler )Delegate.Remove( optoChangeHandler, value );
			}
		}
        #endregion
		#region Implementation of (mostly) Private's

		#region Relays
		/// <summary>
		/// Sets the given relay to TRUE or FALSE
		/// </summary>
		/// <param name="relayNumb">The relay bit mask</param>
		/// <param name="bSet">True =  ON, false = OFF </param>
		private void SetRelay(ushort relayNumb, bool bSet){
			// Only the given bits change, then the whole 16-bit mask is written. Every relay is
			// set to the cached state in one call. The native return value is not checked.
			if( bSet ){iRelays |= relayNumb;}
			else { iRelays &=(ushort)~(relayNumb) ;}
			ITCSetRelays( iRelays );
		}

		/// <summary>
		/// Relay 0 (0x00001), true=ON, false=OFF
		/// </summary>
		public bool Relay0
		{
			get
			{
				if( (iRelays & 0x01) >0 ){return true;}
				else{return false;}
			}
			set{
				SetRelay( 0x01,value);
			}
		}
		/// <summary>
		/// Relay 1 (0x00002), true=ON, false=OFF
		/// </summary>
		public bool Relay1
		{
			get
			{
				if( (iRelays & 0x02) >0 ){return true;}
				else{return false;}
			}
			set{
				SetRelay( 0x02,value);
			}
		}
		/// <summary>
		/// Relay 2 (0x00004), true=ON, false=OFF
		/// </summary>
		public bool Relay2
		{
			get
			{
				if( (iRelays & 0x04) >0 ){return true;}
				else{return false;}
			}
			set{
				SetRelay( 0x04,value);
			}
		}
		/// <summary>
		/// Relay 3 (0x00008), true=ON, false=OFF
		/// </summary>
		public bool Relay3
		{
			get
			{
				if( (iRelays & 0x08) >0 ){return true;}
				else{return false;}
			}
			set{
				SetRelay( 0x08,value);
			}
		}
		/// <summary>
		/// Relay 4 (0x00010), true=ON, false=OFF
		/// </summary>
		public bool Relay4
		{
			get
			{
				if( (iRelays & 0x10) >0 ){return true;}
				else{return false;}
			}
			set{
				SetRelay( 0x10,value);
			}
		}
		/// <summary>
		/// Relay 5 (0x00020), true=ON, false=OFF
		/// </summary>
		public bool Relay5
		{
			get
			{
				if( (iRelays & 0x20) >0 ){return true;}
				else{return false;}
			}
			set{
				SetRelay( 0x20,value);
			}
		}
		/// <summary>
		/// Relay 6 (0x00040), true=ON, false=OFF
		/// </summary>
		public bool Relay6
		{
			get
			{
				if( (iRelays & 0x40) >0 ){return true;}
				else{return false;}
			}
			set{
				SetRelay( 0x40,value);
			}
		}
		/// <summary>
		/// Relay 7 (0x00080), true=ON, false=OFF
		/// </summary>
		public bool Relay7
		{
			get
			{
				if( (iRelays & 0x80) >0 ){return true;}
				else{return false;}
			}
			set{
				SetRelay( 0x80,value);
			}
		}
		/// <summary>
		/// Relay 8 (0x00100), true=ON, false=OFF
		/// </summary>
		public bool Relay8
		{
			get
			{
				if( (iRelays & 0x100) >0 ){return true;}
				else{return false;}
			}
			set{
				SetRelay( 0x100,value);
			}
		}
		/// <summary>
		/// Relay 9 (0x00200), true=ON, false=OFF
		/// </summary>
		public bool Relay9
		{
			get
			{
				if( (iRelays & 0x200) >0 ){return true;}
				else{return false;}
			}
			set{
				SetRelay( 0x200,value);
			}
		}
		/// <summary>
		/// Relay 10 (0x00400), true=ON, false=OFF
		/// </summary>
		public bool Relay10
		{
			get
			{
				if( (iRelays & 0x400) >0 ){return true;}
				else{return false;}
			}
			set{
				SetRelay( 0x400,value);
			}
		}
		/// <summary>
		/// Relay 11 (0x00800), true=ON, false=OFF
		/// </summary>
		public bool Relay11
		{
			get
			{
				if( (iRelays & 0x800) >0 ){return true;}
				else{return false;}
			}
			set{
				SetRelay( 0x800,value);
			}
		}
		/// <summary>
		/// Relay 12 (0x01000), true=ON, false=OFF
		/// </summary>
		public bool Relay12
		{
			get
			{
				if( (iRelays & 0x1000) >0 ){return true;}
				else{return false;}
			}
			set{
				SetRelay( 0x1000,value);
			}
		}
		/// <summary>
		/// Relay 13 (0x02000), true=ON, false=OFF
		/// </summary>
		public bool Relay13
		{
			get
			{
				if( (iRelays & 0x2000) >0 ){return true;}
				else{return false;}
			}
			set{
				SetRelay( 0x2000,value);
			}
		}
		/// <summary>
		/// Relay 14 (0x04000), true=ON, false=OFF
		/// </summary>
		public bool Relay14
		{
			get
			{
				if( (iRelays & 0x4000) >0 ){return true;}
				else{return false;}
			}
			set{
				SetRelay( 0x4000,value);
			}
		}
		/// <summary>
		/// Relay 15 (0x08000), true=ON, false=OFF
		/// </summary>
		public bool Relay15
		{
			get
			{
				if( (iRelays & 0x8000) >0 ){return true;}
				else{return false;}
			}
			set{
				SetRelay( 0x8000,value);
			}
		}
		
		#endregion    
		#region OptoSensors

		/// <summary>
		/// Gets the value of optoSensor 0, (0x00001)
		/// </summary>
		public bool Opto0
		{
			get
			{
				return GetOneOpto( OptoRelaySelect.Num0 );
			}
		}
		/// <summary>
		/// Gets the value of optoSensor 1, (0x00002)
		/// </summary>
		public bool Opto1
		{
			get
			{
				return GetOneOpto( OptoRelaySelect.Num1 );
			}
		}
		/// <summary>
		/// Gets the value of optoSensor 2, (0x00004)
		/// </summary>
		public bool Opto2
		{
			get
			{
				return GetOneOpto( OptoRelaySelect.Num2 );
			}
		}
		/// <summary>
		/// Gets the value of optoSensor 3, (0x00008)
		/// </summary>
		public bool Opto3
		{
			get
			{
				return GetOneOpto( OptoRelaySelect.Num3 );
			}
		}
		/// <summary>
		/// Gets the value of optoSensor 4, (0x00010)
		/// </summary>
		public bool Opto4
		{
			get
			{
				return GetOneOpto( OptoRelaySelect.Num4 );
			}
		}
		/// <summary>
		/// Gets the value of optoSensor 5, (0x00020)
		/// </summary>
		public bool Opto5
		{
			get
			{
				return GetOneOpto( OptoRelaySelect.Num5 );
			}
		}
		/// <summary>
		/// Gets the value of optoSensor 6, (0x00040)
		/// </summary>
		public bool Opto6
		{
			get
			{
				return GetOneOpto( OptoRelaySelect.Num6 );
			}
		}
		/// <summary>
		/// Gets the value of optoSensor 7, (0x00080)
		/// </summary>
		public bool Opto7
		{
			get
			{
				return GetOneOpto( OptoRelaySelect.Num7 );
			}
		}
		/// <summary>
		/// Gets the value of optoSensor 8, (0x00100)
		/// </summary>
		public bool Opto8
		{
			get
			{
				return GetOneOpto( OptoRelaySelect.Num8 );
			}
		}
		/// <summary>
		/// Gets the value of optoSensor 9, (0x00200)
		/// </summary>
		public bool Opto9
		{
			get
			{
				return GetOneOpto( OptoRelaySelect.Num9 );
			}
		}
		/// <summary>
		/// Gets the value of optoSensor 10, (0x00400)
		/// </summary>
		public bool Opto10
		{
			get
			{
				return GetOneOpto( OptoRelaySelect.Num10 );
			}
		}
		/// <summary>
		/// Gets the value of optoSensor 11, (0x00800)
		/// </summary>
		public bool Opto11
		{
			get
			{
				return GetOneOpto( OptoRelaySelect.Num11 );
			}
		}
		/// <summary>
		/// Gets the value of optoSensor 12, (0x01000 )
		/// </summary>
		public bool Opto12
		{
			get
			{
				return GetOneOpto( OptoRelaySelect.Num12 );
			}
		}
		/// <summary>
		/// Gets the value of optoSensor 13, (0x02000)
		/// </summary>
		public bool Opto13
		{
			get
			{
				return GetOneOpto( OptoRelaySelect.Num13 );
			}
		}
		/// <summary>
		/// Gets the value of optoSensor 14, (0x04000)
		/// </summary>
		public bool Opto14
		{
			get
			{
				return GetOneOpto( OptoRelaySelect.Num14 );
			}
		}
		/// <summary>
		/// Gets the value of optoSensor 15, (0x08000)
		/// </summary>
		public bool Opto15
		{
			get
			{
				return GetOneOpto( OptoRelaySelect.Num15 );
			}
		}
		#endregion
		#region Opto Sensors
		/// <summary>
		/// Gets the state of one optical sensor
		/// </summary>
		/// <param name="optoRelaySelect">Should be one of the OptoRelaySelect enum values</param>
		/// <returns>True if the corresponding bit is '1' in the return value</returns>
		private bool GetOneOpto( OptoRelaySelect optoRelaySelect )
		{
            ushort StateMask = 0;
            ushort ChangeMask = 0;
			// Every value stored in iMissingDlls is negative, so the setter throws
			// RelayOptoException. Callers see the exception rather than false.
			if (iMissingDlls != 0)
			{
				SdkStatus.hResult = iMissingDlls;
				return false;
			}
			// The changed mask is read only to satisfy the native signature and is then discarded.
			ITCGetAllOpto( ref StateMask, ref ChangeMask );
			if ((uint)(StateMask & (uint) optoRelaySelect) > 0){return true;}
			return false;
		}
		#endregion        
		
        #endregion
        #region ErrorChecking
        internal int SdkResultCode {
            get { return _SdkResultCode; }
            set {
                _SdkResultCode = value;
                if (NativeSdkError.IsError(value)) {
                    throw new RelayOpticalException(value, NativeSdkError.MapToMessage(value));
                }
            }
        }
        #endregion
        #region public members
        private int _SdkResultCode;
        #endregion
        #region OptoWait Thread implementation
		private int iMissingDlls=0;
		internal Control FormsCtrl;
		private OptoChangeEventArgs OptoChangeEventArguments;

		//Initilization routine used by both constructors
		private void InitRelayOptical( uint iRefreshTime )
		{
			// Change events are marshalled to the UI through this control, so the component should
			// be constructed on the UI thread.
			FormsCtrl = new Control();
			// Invoke needs the window handle; reading it creates it on this thread.
			IntPtr hWnd = FormsCtrl.Handle;

			// If the driver DLL is absent, the first status assignment throws, and construction
			// stops there.
			FileInfo fi = new FileInfo( "\\windows\\ITCRelayOptical.dll" );
			if( !fi.Exists )
			{
				iMissingDlls = -1047461840;
				SdkStatus.hResult = -1047461840;
                SdkResultCode = NativeSdkError.OPTO_DLL_NOT_LOADED;
			}
			// The open call and the polling thread only run when this file exists.
			fi = new FileInfo( "\\windows\\windrvr6.dll" );
			if( fi.Exists )
			{
				// The driver is opened with 0, so it does no notification itself. Change detection
				// comes only from the polling thread below.
				SdkStatus.hResult = (int) ITCOptoOpen( 0 );      //Setup OptoRelay
                SdkResultCode = SdkStatus.hResult;
				gRefreshTime = iRefreshTime;
				// Clamping: 1 through 9 become 10, values above 32767 become 32767, and 0 stays 0
				// with no polling. Thread.Sleep treats the value as milliseconds.
				if( gRefreshTime <10 && gRefreshTime > 0 )
				{
					gRefreshTime = 10; //at least one second
				}
				if( gRefreshTime > 32767 )
				{
					gRefreshTime=32767; //anything more, is basically the same
				}
				// This tests the unclamped argument. Clamping never turns a nonzero value into
				// zero, so the outcome is the same.
				if( iRefreshTime > 0 )
				{
					workerThread = new Thread( new ThreadStart( ThreadedWait ) );
					// The thread is a background thread, so it does not keep the process alive
					// after the UI exits.
					workerThread.IsBackground = true;
					workerThread.Start();
				}
			}
			else
			{
				// Storing -104 makes SdkStatus throw, so the constructor fails when this file is
				// missing.
				iMissingDlls=-104; //missing input file
				SdkStatus.hResult = -104;//missing file
                
			}
		}
		/// <summary>
		/// Constructor for the Optical Relay class, and will start operation immeidatly.
		/// A refresh time above zero starts polling for optical sensor changes.
		/// </summary>
		public RelayOptical(  uint iRefreshTime )
		{
			InitRelayOptical( iRefreshTime );
		}
		/// <summary>
		/// Constructor for the Optical Relay class, and will start operation immeidatly.
		/// The action method will not generate any events
		/// </summary>
		public RelayOptical()
		{
			InitRelayOptical(0);
		}

		/// <summary>
		/// Handles threaded notification, to be in sync with having an open() and close()
		/// </summary>
		/// <param name="disposing"></param>
		protected override void Dispose(bool disposing)
		{
			// Polling is stopped before the driver is closed, so the thread cannot read from a
			// closed driver.
			if( workerThread != null )
			{
				workerThread.Abort();
			}
			// Closes only when no missing-file code was recorded.
			if( iMissingDlls == 0 )
			{
				ITCOptoClose(); //undo open( )
			}
			base.Dispose (disposing);
		}

		/// <summary>
		/// Set all 16 relays to single step
		/// </summary>
		/// <param name="iAllRelays"></param>
		public void SetAllRelays( ushort iAllRelays )
		{
			// The call is silently skipped when a missing-file code is recorded, and the cached
			// mask stays unchanged.
			if( iMissingDlls == 0 )
			{
				iRelays = iAllRelays;
				ITCSetRelays( iRelays );
			}
		}

		private void ThreadedWait()
		{
			bool bSpin= true;
			while( bSpin )
			{
				// The thread sleeps before each read, so the first poll happens one refresh
				// interval after start.
				Thread.Sleep((int) gRefreshTime );
				ushort StateMask=0;
				ushort ChangedMask=0;
				// Without subscribers the driver is not read at all.
				if( optoChangeHandler  != null )
				{
					ITCGetAllOpto( ref StateMask, ref ChangedMask );
					if( ChangedMask > 0 )
					{
						OptoChangeEventArguments = new OptoChangeEventArgs(
						StateMask,ChangedMask);
						// Invoke blocks until OptoNotifyEvent has run on the UI thread. The shared
						// OptoChangeEventArguments field is therefore not overwritten before it is
						// used.
						FormsCtrl.Invoke( new EventHandler(OptoNotifyEvent));
					}
				}
			}
		}
		
		private void OptoNotifyEvent( object dummyobject, EventArgs dummyArgs )
		{
			// This runs on the UI thread through FormsCtrl.Invoke, so handlers may touch controls
			// directly. The handler is read once: the last subscriber may have left since the
			// polling thread checked, and then the change is dropped.
			OptoChangeEventHandler handler = optoChangeHandler;
			if( handler != null ){handler( this, OptoChangeEventArguments );}
			// The field is cleared afterwards, delivered or not. It only holds a value while an
			// event is pending.
			OptoChangeEventArguments=null;
		}

		#endregion
	}

    /// <summary>
    /// Exception that the Intermec.Drivers can thrown
    /// </summary>
    public class RelayOptoException : System.Exception
    {
        /// <summary>
        /// The error result code for this exception
        /// </summary>
        public int hResult;

        /// <summary>
        /// Constructor
        /// </summary>
        /// <param name="hResult"></param>
        /// <param name="Message"></param>
        public RelayOptoException(int hResult, string Message) : base(Message)
        {
            this.hResult = hResult;
        }

    }

	/// <summary>
	/// Information associated with the OptoChangeEvent
	/// </summary>
	public class OptoChangeEventArgs : System.EventArgs
	{
		/// <summary>
		/// State of the 16 optical sensors, true if the corresponding infrared sensor is blocked
		/// </summary>
		public bool[] State;

		/// <summary>
		/// Which sensors have changed since the previous notification
		/// </summary>
		public bool[] Changed;

		/// <summary>
		/// Construct a new OptoChangeEventArgs object
		/// </summary>
		/// <param name="iBitMask">Bit Mask with ON/OFF values on optical sensor state</param>
		/// <param name="iChangedMask">Boolean mask if the corresponding optical sensor has changed or not</param>
		public OptoChangeEventArgs( ushort iBitMask, ushort iChangedMask)
		{
			// Arrays always have 16 entries, and bit i maps to index i. For example, a mask of
			// 0x0005 sets State[0] and State[2] to true and the rest to false.
			State = new bool[16];
			Changed = new bool[16];

			for( int i=0;i<16;i++)
			{
				if( (iBitMask & (1<<i)) > 0 )
				{
					State[i]=true;
				}
				else
				{
					State[i]=false;
				}
				if( (iChangedMask & (1<<i)) > 0 )
				{
					Changed[i]=true;
				}
				else
				{
					Changed[i]=false;
				}
			}
		}
	}
}
