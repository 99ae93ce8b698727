/*
 * Hosts a native Win32 animation window inside a WinForms user control and drives it through
 * window messages. The constructor creates the native child with this control's handle as its
 * parent. The FileName setter opens a clip and may start it, and the Play overloads and Stop send
 * playback messages to that child. Start and stop notifications come back to this control as
 * WM_COMMAND messages, where WndProc turns them into the two events.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;
using System.Runtime.InteropServices;

namespace AnimationControl
{
	public class AnimationControl : System.Windows.Forms.UserControl
	{
		private const int WM_COMMAND = 0x0111;
		private const int WM_USER = 0x400;
		private const int ACM_OPEN    = WM_USER+100;
		private const int ACM_PLAY    = WM_USER+101;
		private const int ACM_STOP    = WM_USER+102;
		private const int ACN_STOP         = 2;
		private const int ACN_START         = 1;
		private const int ACS_TRANSPARENT   = 2;
		private const int WS_VISIBLE        = 0x10000000;
		private const int WS_CHILD          = 0x40000000;
	
		[DllImport("user32.dll", CharSet = CharSet.Ansi)]
		private static extern int SendMessage(IntPtr hwnd, int wMsg, int wParam, string lParam);
		
		[DllImport("user32.dll", CharSet = CharSet.Ansi)]
		private static extern int SendMessage(IntPtr hwnd, int wMsg, int wParam, int lParam);
		
		
		private System.ComponentModel.Container components = null;
		private bool _autoStart=true;
		private string _fileName;

		public event System.EventHandler OnAVIStopped = null;

		public event System.EventHandler OnAVIStarted = null;
		private System.Windows.Forms.NativeWindow _window;


		/// <summary>
		/// Constructor
		/// </summary>
		public AnimationControl()
		{
			InitializeComponent();
			// InitializeComponent runs first so that Width and Height already hold the 128x104
			// designer size. Reading Handle forces this control's window into existence so it can
			// parent the child and receive its notifications.
			CreateParams cp = new CreateParams();
			cp.ClassName = "SysAnimate32";
			cp.Caption = "";
			cp.Width = Width;
			cp.Height = Height;
			cp.Parent = Handle;
			// Created without WS_VISIBLE: a window made visible at creation fails under Mono.
			cp.Style = WS_CHILD+ACS_TRANSPARENT;
			_window = new NativeWindow();
			_window.CreateHandle(cp);
		}

		/// <summary>
		/// Clean up any resources being used.
		/// </summary>
		protected override void Dispose( bool disposing )
		{
			// The native child is released on both the disposing and finalizer paths, before the
			// base releases this control's handle; it goes with its parent window.
			_window.ReleaseHandle();
			if( disposing )
			{
				if (components != null) 
				{
					components.Dispose();
				}
			}
			base.Dispose( disposing );
		}

		#region Component Designer generated code
		/// <summary>
		/// Required method for Designer support - do not modify 
		/// the contents of this method with the code editor.
		/// </summary>
		private void InitializeComponent()
		{
			this.Name = "AnimationControl";
			this.Size = new System.Drawing.Size(128, 104);
			this.Load += new System.EventHandler(this.AnimationControl_Load);

		}
		#endregion

		[DefaultValue("")]
		public string FileName
		{
			get{return _fileName;}
			set
			{
				_fileName = value;

				// A null or empty name is stored but sends nothing, so any clip already open keeps
				// playing.
				if((null != _fileName) && _fileName.Length>0)
				{

					SendMessage(_window.Handle,ACM_OPEN,0,value);

					if(_autoStart) Play();
				}
			}
		}

		[DefaultValue(true)]
		public bool AutoStart
		{
			get{return _autoStart;}
			set{_autoStart=value;}
		}

		public void Stop()
		{
			SendMessage(_window.Handle,ACM_STOP,0,0);
		}

		/// <summary>
		/// repeat goes in wParam, and MakeDWord packs the frame range into lParam.
		/// </summary>
		public void Play(int repeat, int from, int to)
		{
			SendMessage(_window.Handle,ACM_PLAY,repeat,MakeDWord(from,to));
		}

		public void Play(int repeat)
		{
			Play(repeat,0,-1);
		}

		public void Play(int from,int to)
		{
			Play(-1,from,to);
		}

		public void Play()
		{
			// A repeat of -1 and an end frame of -1 ask the control to loop the whole clip without
			// end.
			Play(-1,0,-1);
		}

		private int MakeDWord(int low, int high)
		{
			// from goes in the low word and to in the high word. For example, from=2 and to=5
			// gives 0x50002, and from=0 and to=-1 gives -65536, whose high word is 0xFFFF.
			return ((low|(high*0x10000)));
		}
		protected override void WndProc(ref Message m) 
		{
			base.WndProc (ref m);

			if(m.Msg==WM_COMMAND)
			{
				// extract wparam.high:
				long hw = m.WParam.ToInt32() & 0xFFFF0000;
				// Dividing the masked value by 0x10000 moves the notification code down, so a
				// wParam of 0x00020000 gives 2 and raises OnAVIStopped.
				switch(hw/0x10000)
				{
					case ACN_START:
					{
						if(null != OnAVIStarted)
							OnAVIStarted(this,new System.EventArgs());
						break;
					}
					case ACN_STOP:
					{
						if(null != OnAVIStopped)
							OnAVIStopped(this,new System.EventArgs());
						break;
					}
					default:
						break;
				}

			}
		}

		private void AnimationControl_Load(object sender, System.EventArgs e)
		{

		}
	}
}
