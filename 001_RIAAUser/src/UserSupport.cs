/*
 * Loads the security roles and the users table from local files, optionally downloading fresh
 * copies first, and exposes the users as User objects for editing and saving. LoadExisting must
 * run first. It reads the roles into Roles, replaces oMyData with the user table, adds a
 * placeholder row when more users are allowed, and wraps the rows that pass the edit and active
 * filters. Changes are tracked through RowState and the User flags that NotHasChanges reads, and
 * through the identity's MsgReceived event. Save sends one row to the web service, writes the
 * table locally and resets all change state.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Data;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace RIAAUser
{
	public class UserSupport : DrateRex.BL.WelleFen.Base
	{
		public bool ActiveOnly
		{
			get
			{
				return _ActiveOnly;
			}
			set
			{
				_ActiveOnly = value;
			}
		}

		//public property to let objects get Users
		public Collection Users
		{
			get
			{
				return oMyDataCollection;
			}
		}

		private Microsoft.VisualBasic.Collection _oRoles;

		public Collection Roles
		{
			get
			{
				return _oRoles;
			}
		}

		/// <summary>
		/// True when no user has a modified row, changed roles or a changed password. Also true
		/// when no collection has been loaded.
		/// </summary>
		public bool NotHasChanges
		{
			get
			{
				var bHasChanges = false;
				//datarow changed or roles changed
				if ((oMyDataCollection != null))
				{
					foreach (User oUser in oMyDataCollection)
					{
						if (!(oUser.MyRow.RowState == DataRowState.Unchanged) | oUser.RolesChanged | oUser.PasswordChanged)
						{
							bHasChanges = true;
						}
					}
				}
				return !bHasChanges;
			}
		}


		protected override DrateRex.BL.Security.RIAAIdentity oUser
		{
			get
			{
				return base.oUser;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				// The old identity's handler is removed before the new one is added, so swapping
				// identities never leaves two subscriptions. The setter is synchronized.
				DrateRex.BL.SecurityBase.MyEventHandler1 UserDataChanged = new DrateRex.BL.SecurityBase.MyEventHandler1(this.UserDataChanged);

				//UnRegister these events
				if (base.oUser != null)
				{
					((DrateRex.BL.SecurityBase.Base)base.oUser).MsgReceived -= UserDataChanged;
				}

				base.oUser = value;

				//register to receive messages

				if (base.oUser != null)
				{
					((DrateRex.BL.SecurityBase.Base)base.oUser).MsgReceived += UserDataChanged;
				}
			}
		}

		public void Save(ref DataRow oRow, ref bool bCompleted, ref bool bNewUser)
		{
			DataSet loDS = null;
			string lcPath = null;
			try
			{
				lcPath = AppPath + base.oUser["usersdata"];
				// The row goes to the service as a cloned DataSet, and then the whole user table
				// is written to the local file.
				loDS = CloneRow(oRow);

				//now save the gosh darn DataSet
				DrateRex.BL.CymeNia.RIAAWServiceProxy.SaveUser(loDS);

				base.Save(ref oMyData, ref lcPath);



				//i need to tell if its a new user to createinitials
				if (ObjectType.ObjTst(oRow[0], 0, false) == 0)
				{
					this.LoadExisting(true);
					bNewUser = true;
				}

				// Accepting each row and clearing both flags is what makes NotHasChanges true
				// again.
				foreach (User oUser in base.ObjectDataCollection)
				{
					oUser.MyRow.AcceptChanges();
					oUser.PasswordChanged = false;
					oUser.RolesChanged = false;
				}

				base.MarkClean();
				bCompleted = true;

			}
			catch (Exception e)
			{
				ProjectData.SetProjectError(e);

				throw e;
			}
		}


		public void LoadExisting(bool bAttemptDownload = false)
		{
			// Order matters here. LoadRoleData fills oMyData with roles, which are copied into
			// Roles before LoadData overwrites oMyData with users.
			LoadRoleData(bAttemptDownload);

			_oRoles = new Collection();

			foreach (DataRow oRow in oMyData.Rows)
			{
				// Example title: RoleCode "ADM" and DisplayName "Admin" give "ADM - Admin".
				var sTitle = Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject(oRow["RoleCode"], " - "), 
                    oRow["DisplayName"]));

				_oRoles.Add(new SecurityRole(sTitle, Conversions.ToString(oRow["RoleCode"])));
			}
			LoadData(bAttemptDownload);


			//let us load a blank datarow if we can have more
			if ((oUser.TotalActiveUserCount < oUser.ActiveUsersAllowed & base.CanEdit))
			{
				this.AddBlankRow();
			}

			oMyDataCollection = new Collection();


			foreach (DataRow oRow in oMyData.Rows)
			{

				// Without edit rights, only the row matching the current identity's UserKey is
				// wrapped; with them, every row is.
				if (Conversions.ToBoolean((Operators.OrObject(Operators.AndObject(!base.CanEdit, 
                    Operators.CompareObjectEqual(oUser.UserKey, oRow["UserKey"], false)), base.CanEdit))))
				{
					DataRow oInitRow = oRow;

					this.InitRow(ref oInitRow);

					object oParent = this;
					var oUser = new User(oInitRow, ref oParent);

					// Active users always pass, inactive ones pass only when ActiveOnly is false,
					// and the placeholder always passes.
					if (oUser.IsActive | oUser.IsActive == ActiveOnly | Operators.CompareString(oUser.FullName, 
                        "-- Add A User --", false) == 0)
					{
						oMyDataCollection.Add(oUser);
					}

					// Accepting after InitRow keeps the filled-in defaults from counting as
					// changes.
					oInitRow.AcceptChanges();
				}


			}
		}

		public void LoadUserListBox(ref System.Windows.Forms.ListBox lBox)
		{
			// Binds to the whole user table, so the placeholder row appears as well.
			lBox.DataSource = oMyData;
			lBox.DisplayMember = "FullName";
			lBox.ValueMember = "UserKey";
		}


		#region "for simple resources"
		public class SecurityRole
		{
			public string RoleCode
			{
				get
				{
					return _rolecode;
				}
			}

			public string RoleDescription
			{
				get
				{
					return _roleDescription;
				}
			}
			public SecurityRole(string sRoleDescription, string sRoleCode)
			{
				_rolecode = sRoleCode;
				_roleDescription = sRoleDescription;
			}

			#region "private local variables"
			private string _rolecode;
			private string _roleDescription;
			#endregion
		}

		#endregion





		#region "Private Event Handlers"
		private void UserDataChanged(ref object oSender, ref object oMsg)
		{
			if (oSender is MSGUserDataChanged)
			{
				base.MarkDirty();
			}
		}
		#endregion




		private void LoadData(bool bAttemptDownload = false)
		{
			string sPath = null;


			if (bAttemptDownload)
			{
				try
				{
					DrateRex.BL.DrateRexData.DataDownload.UsersData();
				}
				catch (DrateRex.BL.IsNotOnlineException e)
				{
					ProjectData.SetProjectError(e);
					ProjectData.ClearProjectError();
				}
			}

			sPath = AppPath + base.oUser["usersdata"];


			try
			{
				base.oMyData = GetDT(sPath);
			}
			catch (Exception e)
			{
				ProjectData.SetProjectError(e);
				throw new DrateRex.BL.BadLocalDataException();
			}
		}


		private void LoadRoleData(bool bAttemptDownload = false)
		{
			string sPath = null;


			if (bAttemptDownload)
			{
				try
				{
					DrateRex.BL.DrateRexData.DataDownload.SecurityRoles();
				}
				catch (DrateRex.BL.IsNotOnlineException e)
				{
					ProjectData.SetProjectError(e);
					ProjectData.ClearProjectError();
				}
			}

			sPath = AppPath + base.oUser["securityroles"];


			try
			{
				base.oMyData = GetDT(sPath);
			}
			catch (Exception e)
			{
				ProjectData.SetProjectError(e);
				throw new DrateRex.BL.BadLocalDataException();
			}
		}



		private void AddBlankRow()
		{
			DataRow oRow = null;



			// Column 0 becomes the key so that Find(0) can detect an existing placeholder. The
			// placeholder is added at most once, at index 0, and accepted so it is not a pending
			// change.
			oMyData.PrimaryKey = new DataColumn[] { oMyData.Columns[0] };
			oRow = oMyData.Rows.Find(0);


			if ((oRow == null))
			{

				oRow = oMyData.NewRow();

				this.InitRow(ref oRow);

				oRow["AgencyKey"] = this.oUser.ActAsAgencyKey;
				oRow["FullName"] = "-- Add A User --";
				oMyData.Rows.InsertAt(oRow, 0);
				oRow.AcceptChanges();
			}
		}


		public void InitRow(ref DataRow oDRRef)
		{
			bool bFalse = false;
			DateTime dDateEmpty = default(DateTime);
			int intZero = 0;
			string strEmpty = "";

			// Replaces DBNull with zero, "", false or the default DateTime, according to the
			// column type. Columns of other types stay DBNull.
			foreach (DataColumn oCol in oDRRef.Table.Columns)
			{
				if (Information.IsDBNull(oDRRef[oCol]))
				{

					string pColType = oCol.DataType.FullName;


					switch (pColType) {
						case "System.Int32":
							oDRRef[oCol.ColumnName] = intZero;
							break;
						case "System.Int16":
							oDRRef[oCol.ColumnName] = intZero;
							break;
						case "System.Byte":
							oDRRef[oCol.ColumnName] = intZero;
							break;
						case "System.String":
							oDRRef[oCol.ColumnName] = strEmpty;
							break;
						case "System.Boolean":
							oDRRef[oCol.ColumnName] = bFalse;
							break;
						case "System.Decimal":
							oDRRef[oCol.ColumnName] = intZero;
							break;
						case "System.DateTime":
							oDRRef[oCol.ColumnName] = dDateEmpty;
							break;
					}

				}
			}
		}


		public UserSupport() : base()
		{
			_ActiveOnly = true;
			// Edit rights come from the identity's SysUtilsMaintainUsers permission. ActiveOnly
			// starts as true, so only active users are listed by default.
			bCanEdit = base.oUser.CanDoThis(DrateRex.BL.Security.RIAAIdentity.RIAAFunctions.SysUtilsMaintainUsers);
		}


		#region "private local variables"
		private bool _ActiveOnly;
		#endregion
	}
}
