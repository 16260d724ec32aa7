/*
 * Agency wraps one row of the locally stored agency table, the row keyed by the signed-in user's
 * acting agency key, and exposes its columns as typed properties. Each setter writes straight into
 * that row and marks the object dirty. LoadExisting fills the row from the local file. Save sends
 * a copy of the row to the web service, then refreshes and rewrites the local file. The row exists
 * only after LoadExisting has run, so every property depends on it.
 */
using System;
using System.Data;
using Microsoft.VisualBasic.CompilerServices;

namespace DrateRex.BL.AlleRix
{
	public class Agency : WelleFen.Base
	{
		private CymeNia.RIAAWServiceProxy oRIAAWServiceProxy;
		/// <summary>
		/// The single agency row that every property reads and writes; it is set only by
		/// LoadExisting and stays null until then, so any property access before loading fails.
		/// </summary>
		private DataRow oDR;
		private Security.RIAAIdentity _oUser;

		#region Properties
		public int AgencyKey
		{
			get
			{
				return Convert.ToInt32(oDR["AgencyKey"]);
			}
			set
			{
				oDR["AgencyKey"] = value;
				MarkDirty();
			}
		}
		
		public int AddressKey
		{
			get
			{
				return Convert.ToInt32(oDR["AddressKey"]);
			}
			set
			{
				oDR["AddressKey"] = value;
				MarkDirty();
			}
		}
		
		public int CountyKey
		{
			get
			{
				return Convert.ToInt32(oDR["CountyKey"]);
			}
			set
			{
				oDR["CountyKey"] = value;
				MarkDirty();
			}
		}
		
		public int PhoneKey
		{
			get
			{
				return Convert.ToInt32(oDR["PhoneKey"]);
			}
			set
			{
				oDR["PhoneKey"] = value;
				MarkDirty();
			}
		}
		
		public int MainLocationKey
		{
			get
			{
				return Convert.ToInt32(oDR["MainLocationKey"]);
			}
			set
			{
				oDR["MainLocationKey"] = value;
				MarkDirty();
			}
		}
		
		public int LastApplicationKey
		{
			get
			{
				return Convert.ToInt32(oDR["LastApplicationKey"]);
			}
			set
			{
				oDR["LastApplicationKey"] = value;
				MarkDirty();
			}
		}
		
		public bool IsState
		{
			get
			{
				return Convert.ToBoolean(oDR["IsState"]);
			}
			set
			{
				oDR["IsState"] = value;
				MarkDirty();
			}
		}
		
		public bool ShowDetailedTransmittals
		{
			get
			{
				return Convert.ToBoolean(oDR["ShowDetailedTransmittals"]);
			}
			set
			{
				oDR["ShowDetailedTransmittals"] = value;
				MarkDirty();
			}
		}
		
		public bool EnforceBudget
		{
			get
			{
				return Conversions.ToBoolean(oDR["EnforceBudget"]);
			}
			set
			{
				oDR["EnforceBudget"] = value;
				MarkDirty();
			}
		}
		
		public bool EnableNotifications
		{
			get
			{
				return Convert.ToBoolean(oDR["EnableNotifications"]);
			}
			set
			{
				oDR["EnableNotifications"] = value;
				MarkDirty();
			}
		}
		
		public bool PrintSSNOnTransmittals
		{
			get
			{
				return Convert.ToBoolean(oDR["PrintSSNOnTransmittals"]);
			}
			set
			{
				oDR["PrintSSNOnTransmittals"] = value;
				MarkDirty();
			}
		}
		
		public bool GroupTransmittals
		{
			get
			{
				return Convert.ToBoolean(oDR["GroupTransmittals"]);
			}
			set
			{
				oDR["GroupTransmittals"] = value;
				MarkDirty();
			}
		}
		
		public string AAANmbr
		{
			get
			{
				return Conversions.ToString(oDR["AAANmbr"]);
			}
			set
			{
				oDR["AAANmbr"] = value;
				MarkDirty();
			}
		}
		
		public string AgencyName
		{
			get
			{
				return Conversions.ToString(oDR["AgencyName"]);
			}
			set
			{
				oDR["AgencyName"] = value;
				MarkDirty();
			}
		}
		
		public string HouseNmbr
		{
			get
			{
				return Conversions.ToString(oDR["HouseNmbr"]);
			}
			set
			{
				oDR["HouseNmbr"] = value;
				MarkDirty();
			}
		}
		
		public string Address1
		{
			get
			{
				return Conversions.ToString(oDR["Address1"]);
			}
			set
			{
				oDR["Address1"] = value;
				MarkDirty();
			}
		}
		
		public string Address2
		{
			get
			{
				return Conversions.ToString(oDR["Address2"]);
			}
			set
			{
				oDR["Address2"] = value;
				MarkDirty();
			}
		}
		
		public string City
		{
			get
			{
				return Conversions.ToString(oDR["City"]);
			}
			set
			{
				oDR["City"] = value;
				MarkDirty();
			}
		}
		
		public string State
		{
			get
			{
				return Conversions.ToString(oDR["State"]);
			}
			set
			{
				oDR["State"] = value;
				MarkDirty();
			}
		}
		
		public string ZipCode
		{
			get
			{
				// Returns ZipCode and Zip4 joined with a dash, e.g. "12345" and "6789" give
				// "12345-6789", the same form the setter takes.
				return Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject(oDR["ZipCode"], "-"), Zip4));
			}
			// The part before the first dash goes to ZipCode and the part after it to Zip4, which
			// is written through its own setter. Input with no dash gives a one-element array, so
			// a[1] throws IndexOutOfRangeException. Parts after a second dash are dropped.
			set
			{
				var c = new char[] {'-'};
				var a = value.Split(c);
				Zip4 = a[1];
				oDR["ZipCode"] = a[0];
				MarkDirty();
			}
		}
		
		public string Zip4
		{
			get
			{
				return Conversions.ToString(oDR["Zip4"]);
			}
			set
			{
				oDR["Zip4"] = value;
				MarkDirty();
			}
		}
		
		public string CountyName
		{
			get
			{
				return Conversions.ToString(oDR["CountyName"]);
			}
			set
			{
				oDR["CountyName"] = value;
				MarkDirty();
			}
		}
		
		public string PhoneArea
		{
			get
			{
				return Conversions.ToString(oDR["PhoneArea"]);
			}
			set
			{
				oDR["PhoneArea"] = value;
				MarkDirty();
			}
		}
		
		public string PhoneNmbr
		{
			// Returns area code and number run together with no separators, e.g. "5551234567", not
			// the formatted shape the setter takes.
			get
			{
				return Conversions.ToString(Operators.ConcatenateObject(PhoneArea, oDR["PhoneNmbr"]));
			}
			// Splitting "(555) 123-4567" on these characters yields "", "555", "", "123", "4567",
			// so a[1] is the area code and a[3] + a[4] the number. Input needs this shape: other
			// shapes put other parts in these slots, and fewer than five parts throw.
			set
			{
				var c = new char[] {'-', '.', '(', ')', ' '};
				var a = value.Split(c);
				PhoneArea = a[1];
				oDR["PhoneNmbr"] = a[3] + a[4];
				MarkDirty();
			}
		}
		
		public string PhoneExt
		{
			get
			{
				return Conversions.ToString(oDR["PhoneExt"]);
			}
			set
			{
				oDR["PhoneExt"] = value;
				MarkDirty();
			}
		}
		
		public string FedID
		{
			get
			{
				return Conversions.ToString(oDR["FedID"]);
			}
			set
			{
				oDR["FedID"] = value;
				MarkDirty();
			}
		}
		
		public string LocationDesc
		{
			get
			{
				return Conversions.ToString(oDR["LocationDesc"]);
			}
			set
			{
				oDR["LocationDesc"] = value;
				MarkDirty();
			}
		}
		
		public string EAPContact
		{
			get
			{
				return Conversions.ToString(oDR["EAPContact"]);
			}
			set
			{
				oDR["EAPContact"] = value;
				MarkDirty();
			}
		}
		
		public DateTime FiscalStart
		{
			get
			{
				// The stored value is compared, as an object, with the literal text in the
				// condition; on a match the getter returns DateTime's default value instead of a
				// converted date.
				if (Operators.ConditionalCompareObjectNotEqual(oDR["dteFiscalStart"], "#1/1/1900#", false))
				{
					return Conversions.ToDate(oDR["dteFiscalStart"]);
				}
				return default(System.DateTime);
			}
			set
			{
				oDR["dteFiscalStart"] = value;
				MarkDirty();
			}
		}
		
		public string AppealToPerson
		{
			get
			{
				return Conversions.ToString(oDR["AppealToPerson"]);
			}
			set
			{
				oDR["AppealToPerson"] = value;
				MarkDirty();
			}
		}
		
		public int LastBatchNmbr
		{
			get
			{
				return Conversions.ToInteger(oDR["LastBatchNmbr"]);
			}
		}
        
        public int CurrentProgramYear
        {
            get
            {
                return Conversions.ToInteger(oDR["CurrentProgramYear"]);
            }
            set
            {
                oDR["CurrentProgramYear"] = value;
                MarkDirty();
            }
        }

        public int MatrixPoints
        {
            get
            {
                return Conversions.ToInteger(oDR["MatrixPoints"]);
            }
            set
            {
                oDR["MatrixPoints"] = value;
                MarkDirty();
            }
        }
        public int OrganizationKey
        {
            get
            {
                return Conversions.ToInteger(oDR["ADMS_OrganizationKey"]);
            }
        }

		#endregion Properties

		/// <summary>
		/// The cast throws InvalidCastException unless the current thread's identity is an
		/// RIAAIdentity.
		/// </summary>
		public Agency()
		{
			oRIAAWServiceProxy = new CymeNia.RIAAWServiceProxy();
			_oUser = (Security.RIAAIdentity) System.Threading.Thread.CurrentPrincipal.Identity;

			// Edit rights come from the SuppDataEAPSetup function of the current identity, read once
			// at construction.
			bCanEdit = base.oUser.CanDoThis(Security.RIAAIdentity.RIAAFunctions.SuppDataEAPSetup);
		}
		
		/// <summary>
		/// Chains to the parameterless constructor so the proxy, user and edit right are in place
		/// before the optional load.
		/// </summary>
		public Agency(bool DoLoadExisting) : this()
		{
			if (DoLoadExisting)
				LoadExisting();
		}
		
		/// <summary>
		/// Saves in three steps. First, only the row is cloned into a DataSet and passed to
		/// SaveAgency. Next, the local agency data is downloaded again, swallowing an offline
		/// exception so the save still completes. Finally, oMyData is written to the local agencies
		/// file and the dirty flag is cleared.
		/// </summary>
		public void Save()
		{
			DataSet oDS;
			string sLocalDataFileName = AppPath + _oUser["agenciesdata"];
			
			// Only worry about the row, nothing else
			oDS = base.CloneRow(oDR);
			
			CymeNia.RIAAWServiceProxy.SaveAgency(oDS);
			
			// Do NOT allow gateway errors to interrupt the refresh.
            try
            {
                DrateRexData.DataDownload.AgencyData(false);
            }
            catch (DrateRex.BL.IsNotOnlineException ex)
            {
            }

            base.Save(ref oMyData, ref sLocalDataFileName);
			MarkClean();
		}
		
		/// <summary>
		/// A download runs first only when asked; any failure reading the local file is rethrown as
		/// BadLocalDataException without the original exception.
		/// </summary>
		public void LoadExisting(bool bAttemptDownload = false)
		{
			var oPrimaryKey = new DataColumn[1];
			string sFileName;
			
			if (bAttemptDownload)
			{
				// Do NOT allow gateway errors to interrupt the refresh.
                try
                {
                    DrateRexData.DataDownload.AgencyData(false);
                }
                catch (DrateRex.BL.IsNotOnlineException ex)
                {
                }
            }
			
			sFileName = AppPath + _oUser["agenciesdata"];
			
			try
			{
				oMyData = base.GetDT(sFileName);
			}
			catch (Exception ex)
			{
				throw new DrateRex.BL.BadLocalDataException();
            }
			
			// The first column becomes the primary key so Rows.Find can look the row up by the
			// acting agency key.
			oPrimaryKey[0] = oMyData.Columns[0];
			oMyData.PrimaryKey = oPrimaryKey;
			
			// Find returns null when no row has this key, so the lines below need the acting
			// agency's row to be in the file.
			oDR = oMyData.Rows.Find(base.oUser.ActAsAgencyKey);
			// Assigning State through its setter marks the object dirty, which is why MarkClean
			// runs at the end; an empty stored state is replaced by the user's default state
			// abbreviation.
			State = Conversions.ToString(oDR["State"]);
			
			if (Operators.ConditionalCompareObjectEqual(oDR["State"], "", false))
				State = _oUser.DefaultStateAbbrev;
			
			MarkClean();
		}
		
		/// <summary>
		/// Only clears the dirty flag; values already written into oDR stay as they are.
		/// </summary>
		public void Undo_Changes()
		{
			MarkClean();
		}
		
		/// <summary>
		/// Hides the base MarkDirty with a public method that just forwards to it; every property
		/// setter calls this.
		/// </summary>
		public new void MarkDirty()
		{
			base.MarkDirty();
		}
		
	}
}
