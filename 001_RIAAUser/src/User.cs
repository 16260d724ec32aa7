/*
 * Wraps one DataRow of the users table as typed properties, writing each change straight into the
 * row and reporting it. Most setters store into the row and call MarkDirty, which sends an
 * MSGUserDataChanged through the identity's SendMessage. UserSupport reads the row state together
 * with the RolesChanged and PasswordChanged flags to decide whether anything needs saving. New
 * passwords, license, county label and user counts live in private fields rather than the row, so
 * they leave RowState untouched. IsActive refuses to clear Active while the user holds roles in
 * other programs.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Data;
using System.Windows.Forms;

namespace RIAAUser
{
	//this class will be hydrated with a row from a data table
	public class User : DrateRex.BL.WelleFen.Base
	{

		public int AgencyKey
		{
			get
			{
				return Convert.ToInt32(_oMyRow["AgencyKey"]);
			}
			set
			{
				_oMyRow["AgencyKey"] = value;
				MarkDirty();
			}
		}
		public int UserKey
		{
			get
			{
				return Convert.ToInt32(_oMyRow["UserKey"]);
			}
			set
			{
				_oMyRow["UserKey"] = value;
				MarkDirty();
			}
		}
		public int DefaultLocationKey
		{
			get
			{
				return Convert.ToInt32(_oMyRow["DefaultLocationKey"]);
			}
			set
			{
				_oMyRow["DefaultLocationKey"] = value;
				MarkDirty();
			}
		}
		public int ProgramCK
		{
			get
			{
				return Convert.ToInt32(_oMyRow["ProgramCK"]);
			}
			set
			{
				_oMyRow["ProgramCK"] = value;
				MarkDirty();
			}
		}
		public int StatusCategoryKey
		{
			get
			{
				return Convert.ToInt32(_oMyRow["StatusCategoryKey"]);
			}
			set
			{
				_oMyRow["StatusCategoryKey"] = value;
				MarkDirty();
			}
		}
		public bool IsState
		{
			get
			{
				return Convert.ToBoolean(_oMyRow["IsState"]);
			}
			set
			{
				_oMyRow["IsState"] = value;
				MarkDirty();
			}
		}
		public bool IsActive
		{
			get
			{
				return Convert.ToBoolean(_oMyRow["Active"]);
			}
			set
			{
				bool bCurval = false;
				int intLocation = 0;
				string[] arrUserPrograms = null;

				try
				{
					try
					{
						bCurval = Conversions.ToBoolean(_oMyRow["Active"]);
						// Splits the comma-separated program keys in ProgramsUserHasRolesFor and
						// finds the identity's ProgramCK among them.
						arrUserPrograms = NewLateBinding.LateGet(_oMyRow["ProgramsUserHasRolesFor"], null, "Split", new object[] { ',' }, 
                            null, null, null) as string[];
						intLocation = System.Array.IndexOf(arrUserPrograms, oUser.ProgramCK.ToString());
						//let us reset if the roles are there
						if (!value & (bCurval) & (!(_oMyRow["ProgramsUserHasRolesFor"].Equals("")) & (!(intLocation == 0) | !(arrUserPrograms.Length 
                            == 1))))
						{
							value = true;
							throw new Exception("This person cannot be deactivated at this time. One or more roles detected in this or other programs.");
						}




						// The return still runs the finally block, which is where Active is
						// actually written.
						return;
					}
					catch (Exception e)
					{
						ProjectData.SetProjectError(e);

						MessageBox.Show(e.Message);
						ProjectData.ClearProjectError();
					}
				}
				finally
				{
					// Writes and marks dirty only when the stored value differs, so setting the
					// same value leaves RowState unchanged.
					if (ObjectType.ObjTst(_oMyRow["Active"], value, false) != 0)
					{
						_oMyRow["Active"] = value;
						MarkDirty();
					}
				}
			}
		}
		public bool OnlySingleLocation
		{
			get
			{
				return Convert.ToBoolean(_oMyRow["OnlySingleLocation"]);
			}
			set
			{
				_oMyRow["OnlySingleLocation"] = value;
				MarkDirty();
			}
		}
		public bool IsEAPUser
		{
			get
			{
				return Convert.ToBoolean(_oMyRow["IsEAPUser"]);
			}
			set
			{
				_oMyRow["IsEAPUser"] = value;
				MarkDirty();
			}
		}

		public bool RolesChanged
		{
			get
			{
				return _roleschanged;
			}
			set
			{
				_roleschanged = value;
				MarkDirty();
			}
		}

		public string AAANmbr
		{
			get
			{
				return Conversions.ToString(_oMyRow["AAANmbr"]);
			}
			set
			{
				_oMyRow["AAANmbr"] = value;
				MarkDirty();
			}
		}
		public string AgencyName
		{
			get
			{
				return Conversions.ToString(_oMyRow["AgencyName"]);
			}
			set
			{
				_oMyRow["AgencyName"] = value;
				MarkDirty();
			}
		}
		public string FirstName
		{
			get
			{
				return Conversions.ToString(_oMyRow["FirstName"]);
			}
			set
			{
				_oMyRow["FirstName"] = value;
				// FullName is rebuilt from both parts: "Ann" and "Lee" give "Ann Lee", and an
				// empty first name gives just "Lee". Setting FullName marks dirty too, so this
				// setter reports the change twice.
				FullName = Conversions.ToString(Operators.AddObject(Interaction.IIf(Operators.CompareString(FirstName, "", false) == 0, 
                    "", FirstName + " "), LastName));

				MarkDirty();
			}
		}
		public string LastName
		{
			get
			{
				return Conversions.ToString(_oMyRow["LastName"]);
			}
			set
			{
				_oMyRow["LastName"] = value;
				// Same rebuild as in FirstName, reading the new last name back from the row.
				FullName = Conversions.ToString(Operators.AddObject(Interaction.IIf(Operators.CompareString(FirstName, "", false) == 0, 
                    "", FirstName + " "), LastName));
				MarkDirty();
			}
		}
		public string Initials
		{
			get
			{
				// DBNull comes back as null here, whereas Roles and RoleKeys turn DBNull into "".
				if (Information.IsDBNull(_oMyRow["Initials"]))
				{
					return null;
				}
				else
				{
					return Conversions.ToString(_oMyRow["Initials"]);
				}
			}
			set
			{
				_oMyRow["Initials"] = value;
				MarkDirty();
			}
		}
		public string Login
		{
			get
			{
				return Conversions.ToString(_oMyRow["Login"]);
			}
			set
			{
				_oMyRow["Login"] = value;
				MarkDirty();
			}
		}
		public string Email
		{
			get
			{
				if (Information.IsDBNull(_oMyRow["Email"]))
				{
					return null;
				}
				else
				{
					return Conversions.ToString(_oMyRow["Email"]);
				}
			}
			set
			{
				// A value without "@" is reported through AssertRule, and the row keeps its old
				// address.
				if (value.IndexOf("@") == -1)
				{
					AssertRule("Incorrectly formatted email address", true);
				}
				else
				{
					_oMyRow["Email"] = value;
					MarkDirty();
				}
			}
		}
		public string FullName
		{
			get
			{
				return Conversions.ToString(_oMyRow["FullName"]);
			}
			set
			{
				_oMyRow["FullName"] = value;
				MarkDirty();
			}
		}

		public string PWD
		{
			get
			{
				return Conversions.ToString(_oMyRow["PWD"]);
			}
			set
			{

				// The row holds only the output of the identity's EncryptPassword, and the getter
				// returns that stored form.
				_oMyRow["PWD"] = oUser.EncryptPassword(value);
				MarkDirty();
			}
		}

		/// <summary>
		/// The getter always returns "". The setter only keeps the text in a private field and
		/// raises PasswordChanged, without touching the row.
		/// </summary>
		public string NewPWD
		{
			get
			{
				return "";
			}
			set
			{
				_sPassword = value;
				_bPasswordChanged = true;
				MarkDirty();
			}
		}

		public string ConfirmPWD
		{
			get
			{
				return "";
			}
			set
			{
				_sConfirmPassword = value;
				_bPasswordChanged = true;
				MarkDirty();
			}
		}

		public bool PasswordChanged
		{
			get
			{
				return _bPasswordChanged;
			}
			// Any assignment clears the flag, whatever value is given. UserSupport.Save relies on
			// this after a save.
			set
			{
				_bPasswordChanged = false;
			}

		}





		public string Roles
		{
			get
			{
				if (Information.IsDBNull(_oMyRow["Roles"]))
				{
					return "";
				}
				else
				{
					return Conversions.ToString(_oMyRow["Roles"]);
				}
			}
			set
			{
				// "~" leaves the stored roles unchanged, but the change is still reported.
				switch (value) {
					//skip adding this
					case "~":
						break;
					default:
						_oMyRow["Roles"] = value;
						break;
				}
				MarkDirty();
			}
		}

		public string RoleKeys
		{
			get
			{
				if (Information.IsDBNull(_oMyRow["UserRoleKeys"]))
				{
					return "";
				}
				else
				{
					return Conversions.ToString(_oMyRow["UserRoleKeys"]);
				}
			}
		}

		public string ProgramsUserHasRolesFor
		{
			get
			{
				return Conversions.ToString(_oMyRow["ProgramsUserHasRolesFor"]);
			}
			set
			{
				_oMyRow["ProgramsUserHasRolesFor"] = value;
				MarkDirty();
			}
		}

		public string UserPrograms
		{
			get
			{
				return Conversions.ToString(_oMyRow["UserPrograms"]);
			}
			set
			{
				_oMyRow["UserPrograms"] = value;
				MarkDirty();
			}
		}







		public decimal ElectricAdder
		{
			get
			{
				return Conversions.ToDecimal(_oMyRow["ElectricAdder"]);
			}
			set
			{
				_oMyRow["ElectricAdder"] = value;
				MarkDirty();
			}
		}

		public DataRow MyRow
		{
			get
			{
				return _oMyRow;
			}
			// Replacing the row does not mark the user dirty.
			set
			{
				_oMyRow = value;
			}
		}

		public string UserLicense
		{
			get
			{
				return _sLicense;
			}
			set
			{
				_sLicense = value;
				MarkDirty();

			}
		}

		public string UserCountyLabel
		{
			get
			{
				return _sCountyLabel;
			}
			set
			{
				_sCountyLabel = value;
				MarkDirty();
			}
		}

		public int TotalActiveUserCount
		{
			get
			{
				return _nTotalActiveUserCount;
			}
			// These counts are neither written to the row nor reported as changes.
			set
			{
				_nTotalActiveUserCount = value;
			}
		}

		public int ActiveUsersAllowed
		{
			get
			{
				return _nActiveUsersAllowed;
			}
			set
			{
				_nActiveUsersAllowed = value;
			}
		}




		/// <summary>
		/// oParent is cast directly to UserSupport. The row is kept by reference, so setter changes
		/// appear in the owning table.
		/// </summary>
		public User(DataRow oRow, ref object oParent) : base()
		{


			_sPassword = "";
			_sConfirmPassword = "";
			_sLicense = "";
			_sCountyLabel = "";
			_nTotalActiveUserCount = 0;
			_nActiveUsersAllowed = 0;
			_oParent = (UserSupport)oParent;
			_oMyRow = oRow;

		}

		//tell the support class that i have changed
		public void MarkDirty()
		{
			// The message and the sender go by reference to the identity's SendMessage.
			object oSender = this;
			object oMsg = new MSGUserDataChanged();

			oUser.SendMessage(ref oMsg, ref oSender);

		}

		#region "private local variables"
		private DataRow _oMyRow;
		private UserSupport _oParent;



		private string _sPassword;
		private string _sConfirmPassword;

		private bool _roleschanged;
		private bool _bPasswordChanged;
		private string _sLicense;
		private string _sCountyLabel;
		private int _nTotalActiveUserCount;
		private int _nActiveUsersAllowed;


		#endregion
	}
}
