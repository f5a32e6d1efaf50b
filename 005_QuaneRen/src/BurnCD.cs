using System;
using System.Collections.Generic;
using System.Runtime.InteropServices;
using System.Windows.Forms;
// ReSharper disable AssignNullToNotNullAttribute
// ReSharper disable CommentTypo
// ReSharper disable InconsistentNaming

namespace QuaneRen {
	[ClassInterface(ClassInterfaceType.None)]
	[Guid(ClassId)]
	[ComSourceInterfaces(typeof(IBurnCDEvents))]
	[ComVisible(true)]
	public class BurnCD : IBurnCD, IDisposable {
		internal const string ClassId = "404BE5FC-8276-416D-8BB3-D5643A929CC2";
		internal const string InterfaceId = "F590609A-8FBF-4D0B-93D7-752FDA701A92";
		internal const string EventsId = "D8AA7490-6237-4735-B94E-7D4BB379D291";

		private readonly List<string> _colFiler = new List<string>();
		private QuaneRen.GUIs.BrennCD.frmInterface _frmBrenner;

		#region Events

		/// <summary>
		/// A done event
		/// </summary>
		[ComVisible(false)]
		public delegate void Done();

		/// <summary>
		/// The done event
		/// </summary>
		public event Done OnDone;

		/// <summary>
		/// Triggers the done event
		/// </summary>
		private void FireDone() {
			OnDone?.Invoke();
		}
		#endregion
		#region IBrenncdControl Members

		/// <summary>
		/// Handle to mother window
		/// </summary>
		public int SetMotherHWND { get; set; }

		/// <summary>
		/// Set the iso file name for burning to CD
		/// </summary>
		public string SetFile { get; set; }

		/// <summary>
		/// Add file to burning process
		/// </summary>
		/// <param name="fil">File to add</param>
		public void AddFile(string fil) {
			_colFiler.Add(fil);
		}

		/// <summary>
		/// Execute the process, can be called only once! (as of this version)
		/// Then the callee will be notified on exit by the event : OnDone.
		/// </summary>
		public void Execute() {
			if (string.IsNullOrWhiteSpace(SetFile) || SetMotherHWND == 0) {
				return;
			}
			if (_frmBrenner == null) {
				_frmBrenner = new QuaneRen.GUIs.BrennCD.frmInterface();
				try {
					_frmBrenner.FormClosed += OnFrmClosed;
					_frmBrenner.SetFil = SetFile;

					foreach (string filA in _colFiler)
						_frmBrenner.AddFil(filA);

					_frmBrenner.Show(new windowHandle(new IntPtr(SetMotherHWND)));
				} catch (Exception exc) {
					MessageBox.Show("Error occured in showing form: " + exc.Message);
				}
			}
		}

		/// <summary>
		/// The form is closed, don't forget to release used resource!
		/// </summary>
		/// <param name="sender">Window sender</param>
		/// <param name="events">Event</param>
		private void OnFrmClosed(object sender, FormClosedEventArgs events) {
			if (_frmBrenner != null) {
				_frmBrenner.FormClosed -= OnFrmClosed;
				_frmBrenner.Dispose();
				_frmBrenner = null;
			}
			FireDone();
		}

		/// <summary>
		/// Clean up resources
		/// </summary>
		public void Dispose() {
			if (_frmBrenner != null) {
				_frmBrenner.FormClosed -= OnFrmClosed;
				_frmBrenner.Dispose();
				_frmBrenner = null;
			}
		}
		#endregion
		#region Internal class

		/// <summary>
		/// A class for Win32 handle before delegation to form
		/// </summary>
		private class windowHandle : IWin32Window {
			public windowHandle(IntPtr handleValue) {
				Handle = handleValue;
			}

			public IntPtr Handle { get; }
		}
		#endregion
	}
}
