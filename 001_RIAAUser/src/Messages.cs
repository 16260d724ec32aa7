/*
 * Reads a locally cached message table and tells whether any message is newer than the identity's
 * last viewed date. It can refresh the file from a download first. HasActiveMessages loads the
 * table on first use, then applies FilterString through a DataView over the shared oMyData. The
 * nested Fields class supplies the column names that the filter uses.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Data;
using System.Globalization;

namespace RIAAUser
{
	public class Messages : DrateRex.BL.WelleFen.Base
	{
		public bool HasActiveMessages
		{
			get
			{
				bool bHasActive = false;
				// The on-demand load never downloads, so call LoadExisting(true) first when fresh
				// data is wanted.
				if (!_bIsLoaded)
				{
					this.LoadExisting(false);
				}
				DataView oView = new DataView(base.oMyData);
				oView.RowFilter = FilterString;
				if (oView.Count > 0)
				{
					bHasActive = true;
				}
				return bHasActive;
			}
		}

		public bool IsLoaded
		{
			get
			{
				return _bIsLoaded;
			}
		}

		public string FilterString
		{
			get
			{
				// A row counts when it was sent, or expires, on or after the identity's
				// EAPMessagesViewedDate. That gives a filter of the form "dteSent >= #MM/dd/yyyy#
				// OR dteExpire >= #MM/dd/yyyy#".
				string sViewedDate = null;

				sViewedDate = oUser.EAPMessagesViewedDate.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture);
				// The date text uses the invariant month/day/year form that row filter date
				// literals expect, whatever the current culture.
				return Fields.dteSent + " >= #" + sViewedDate + "# OR " + Fields.dteExpire + " >= #" + sViewedDate + "#";
			}
		}

		public void LoadExisting(bool bAttemptDownload = false)
		{
			string strPath = null;

			// Being offline is not treated as an error: the exception is cleared and the existing
			// local file is read instead.
			if (bAttemptDownload)
			{
				try
				{
					DrateRex.BL.DrateRexData.DataDownload.Messages();
				}
				catch (DrateRex.BL.IsNotOnlineException e)
				{
					ProjectData.SetProjectError(e);
					ProjectData.ClearProjectError();
				}
			}


			strPath = AppPath + base.oUser["messages"];


			// Any read failure is raised as BadLocalDataException and leaves IsLoaded false, so
			// the next HasActiveMessages call tries the load again.
			try
			{
				base.oMyData = GetDT(strPath);
			}
			catch (Exception e)
			{
				ProjectData.SetProjectError(e);
				throw new DrateRex.BL.BadLocalDataException();
			}

			_bIsLoaded = true;
		}

		#region "Constructor"
		public Messages() : base()
		{

			_bIsLoaded = false;
		}
		#endregion

		#region "private local variables"

		private bool _bIsLoaded;
		#endregion

		#region "Nested classes"
		/// <summary>
		/// Column names of the message table. The new modifier hides the base class's Fields.
		/// </summary>
		public new class Fields
		{


			private const string _EAPMessageKey = "EAPMessageKey";
			public static string EAPMessageKey
			{
				get
				{
					return _EAPMessageKey;
				}
			}
			private const string _ToAgencyKey = "ToAgencyKey";
			public static string ToAgencyKey
			{
				get
				{
					return _ToAgencyKey;
				}
			}
			private const string _Agency = "Agency";
			public static string Agency
			{
				get
				{
					return _Agency;
				}
			}
			private const string _FromUserKey = "FromUserKey";
			public static string FromUserKey
			{
				get
				{
					return _FromUserKey;
				}
			}
			private const string _UserFullName = "UserFullName";
			public static string UserFullName
			{
				get
				{
					return _UserFullName;
				}
			}
			private const string _dteSent = "dteSent";
			public static string dteSent
			{
				get
				{
					return _dteSent;
				}
			}
			private const string _dteExpire = "dteExpire";
			public static string dteExpire
			{
				get
				{
					return _dteExpire;
				}
			}
			private const string _Subject = "Subject";
			public static string Subject
			{
				get
				{
					return _Subject;
				}
			}
			private const string _MessageText = "MessageText";
			public static string MessageText
			{
				get
				{
					return _MessageText;
				}
			}
		}
		#endregion
	}
}
