/*
 * Reads the codes table from a compressed local file and answers lookups on it. Each LoadExisting
 * call replaces oMyData with a fresh copy from disk, so rows or columns added earlier are
 * discarded. The name and description lookups and ObjectData all reload the table this way.
 * ObjectData narrows the table to one category sorted by ListOrder, after AddRow optionally adds a
 * select-all row and a boolean selection column. The indexer maps InternalID to CodeKey through a
 * Hashtable that is built on first use and not rebuilt afterwards.
 */
using System;
using System.Data;
using System.Collections;
using DrateRex.BL.WelleFen;

namespace DrateRex.BL.QualeDor
{
    public class Codes : Base
    {

        #region " Class Variable Definition"

        /// <summary>
        /// The category that ObjectData filters on; it stays 0 (UseConstructor) when the
        /// Codes(bool) constructor is used.
        /// </summary>
        private CodeCategories _nCategory;
        private bool _bHasSelectAllRow;
        private string _sSelectAllRowDesc;
        private bool _bHasIsSelectedField;
        private string _sIsSelectedFieldName;
        /// <summary>
        /// Maps InternalID to CodeKey; filled by LoadFastSearchArray and valid only while
        /// _bFastArrayLoaded is true.
        /// </summary>
        private Hashtable _HashKeys;
        private bool _bFastArrayLoaded;

        #endregion

        #region " Supporting Enumerations"

        public enum CodeCategories
        {
            /// <summary>
            /// Zero is a sentinel rather than a category: ObjectData reads it as "keep the current
            /// category". The values are neither contiguous nor in numeric order.
            /// </summary>
            UseConstructor = 0,
            ClaimTypes = 1,
            Denial = 2,
            Family = 4,
            Fuel = 5,
            HowCalc = 6,
            Income = 7,
            RaceCodes = 8,
            Refer = 9,
            ClaimStatus = 10,
            PhoneTypes = 14,
            Relationship = 18,
            Programs = 20,
            PSI = 21,
            EAPApplicationStatus = 29,
            EAPVendorTypes = 30,
            EAPMatrixCategories = 31,
            EAPVendorEDIRecordTypes = 32,
            EAPDwellingTypes = 16,
            EAPOwnerShip = 17,
            InsuranceTypes = 37,
            SummerFillApplicationStatus = 35,
            SummerCoolApplicationStatus = 36,
            LocalFundApplicationStatus = 41,
            CentralAppOwnership = 34,
            CentralAppDwelling = 33,
            CentralEdTypes = 38,
            CentralResidencyType = 39,
            CentralEmploymentType = 40,
            ReferralOptions = 42,
            RaceCodes2 = 43,
            Ethnicity = 44,
            Languages = 45,
            CoolingSources = 51,
            DenialReason = 52
        }

        /// <summary>
        /// Several names share one value (160, 199 and 17 each appear twice), so Enum.ToString on
        /// such a value may return either name.
        /// </summary>
        public enum CommonInternalIDs
        {
            RelationshipSelf = 98,
            RaceWhite = 7,
            ClaimTypeElectric = 45,
            ClaimTypeHeatingFuel = 46,
            ClaimTypeFans = 47,
            ClaimTypeAirCon = 48,
            ClaimTypeSummerFill = 49,
            ClaimTypeCoolElectric = 56,
            HeatingFuelElectric = 17,
            ClaimStatusActive = 31,
            ClaimDisconnect = 32,
            ClaimDisconnectNotice = 401,
            EAPAppStatusApproved = 160,
            EAPAppStatusDenied = 161,
            EAPAppStatusIncomplete = 162,
            EAPAppStatusNotApplyingFor = 199,
            EAPStatusIncomplete = 163,
            EAPStatusOnHold = 366,
            CentralAppStatusNotApplyingFor = 199,
            CentralAppStatusApproved = 160,
            SummerFillAppStatusApproved = 191,
            SummerFillAppStatusNotApplyingFor = 200,
            SummerFillAppStatusIncomplete = 194,
            SummerFillAppStatusDenied = 192,
            SummerCoolAppStatusApproved = 195,
            SummerCoolAppStatusNotApplyingFor = 201,
            SummerCoolAppStatusIncomplete = 198,
            SummerCoolAppStatusDenied = 196,
            OwnershipOwn = 80,
            OwnershipRent = 81,
            OwnershipShelter = 82,
            DwellingTypeMobileHome = 76,
            DwellingTypeSiteBuiltSingle = 77,
            DwellingTypeSiteBuiltMultiUnit = 78,
            DwellingTypeCamperRV = 400,
            HeatFuelTypeKerosene = 12,
            HeatFuelTypeLPGas = 13,
            HeatFuelTypeOil = 14,
            HeatFuelTypeWood = 15,
            HeatFuelTypeCoal = 16,
            HeatFuelTypeElectric = 17,
            HeatFuelTypeNaturalGas = 2,
            HeatFuelTypeCornPellets = 10200,
            IncomeOther = 30,
            IncomeSSI = 24,
            IncomeEmploymentEarnings = 20,
            IncomeSelfEmployment = 29,
            ReferWAP = 57,
            ReferReach = 58,
            ReferOther = 59,
            LocalFundingApproved = 231,
            LocalFundingNotApplyingFor = 233,
            FamilyTypeSingleFemale = 35,
            FamilyTypeSingleMale = 36,
            FamilyTypeTwoParent = 37,
            FamilyTypeTwoAdults = 38,
            FamilyTypeSinglePerson = 39,
            FamilyTypeOther = 40,
            Race2White = 291,
            Race2NativeAmerican = 308,
            EthinicityNotHispanic = 295,
            VendorTypeSelfPay = 173,
            MatrixFuelSource = 169,
            MatrixHousingStatus = 167,
            MatrixPovertyPoints = 164,
            MatrixIncomeStatus = 312,
            MatrixDwelling = 314,
            MatrixAtRisk = 315
        }

        /// <summary>
        /// Household family types as the client characteristics report checks them, by the
        /// family-type internal IDs (both single-parent types mark the same box).
        /// </summary>
        public enum infFamilyType
        {
            singleparent0 = CommonInternalIDs.FamilyTypeSingleFemale,
            singleparent1 = CommonInternalIDs.FamilyTypeSingleMale,
            twoparents = CommonInternalIDs.FamilyTypeTwoParent,
            twoadults = CommonInternalIDs.FamilyTypeTwoAdults,
            singleperson = CommonInternalIDs.FamilyTypeSinglePerson,
            other = CommonInternalIDs.FamilyTypeOther
        }

        /// <summary>
        /// Income sources as the client characteristics report checks a member's income code keys
        /// (code keys equal internal IDs). Codes this tree's codes table lacks take free IDs of the
        /// income range (20 to 30).
        /// </summary>
        public enum IncomeType
        {
            Wages = CommonInternalIDs.IncomeEmploymentEarnings,
            AFDC = 21,
            Fundally = 22,
            OtherWelfare = 23,
            SSI = CommonInternalIDs.IncomeSSI,
            UnemploymentCompensation = 25
        }

        /// <summary>
        /// Diploma codes (CentralEdTypes) as the client characteristics report checks the
        /// application's HighSchoolDiplomaCK.
        /// </summary>
        public enum HighSchoolDiplomaType
        {
            GED = 380,
            HSGraduate = 381,
            Assoc = 382
        }

        /// <summary>
        /// Calendar months as Month() returns them (1 to 12), for date rules on claims.
        /// </summary>
        public enum Months
        {
            January = 1, February, March, April, May, June,
            July, August, September, October, November, December
        }

        #endregion 

        #region " Interface/Connecting Functions"

        /// <summary>
        /// A missing InternalID yields 0, not -1, because the Hashtable returns null and
        /// Convert.ToInt32(null) is 0. The -1 comes only from an exception, such as a load failure
        /// or a duplicate InternalID while the map is built. In that case the flag stays false and
        /// the next call retries the build.
        /// </summary>
        [System.Runtime.CompilerServices.IndexerName("KeyByInternalID")]
        public int this[int InternalID] {
            get {
                try
                {
                    if (!_bFastArrayLoaded)
                        LoadFastSearchArray();

                    return Convert.ToInt32(_HashKeys[InternalID]);
                }
                catch (Exception ex)
                {
                    return -1;
                }
            }
        }

        /// <summary>
        /// Reloads the whole file on every call. For InternalID 45 the filter is InternalID = 45,
        /// and the first matching row's CodeName is returned; no match gives an empty string. A
        /// load failure still propagates, because LoadExisting runs outside the try.
        /// </summary>
        public string CodeNameByInternalID(int InternalID)
        {
            string sName = "";
            LoadExisting();
            DataView oView = new DataView(oMyData);
            try
            {
                oView.RowFilter = "InternalID = " + InternalID;
                if (oView.Count > 0)
                    sName = Convert.ToString(oView[0].Row["CodeName"]);
                return sName;
            }
            catch (Exception exc)
            {
                return sName;
            }
        }

        /// <summary>
        /// Works like CodeNameByInternalID but filters on CodeKey. Since CodeKey is the primary
        /// key, at most one row can match.
        /// </summary>
        public string CodeNameByKey(int CodeKey)
        {
            string sName = "";
            LoadExisting();
            DataView oView = new DataView(oMyData);
            try
            {
                oView.RowFilter = "CodeKey = " + CodeKey;
                if (oView.Count > 0)
                    sName = Convert.ToString(oView[0].Row["CodeName"]);
                return sName;
            }
            catch (Exception exc)
            {
                return sName;
            }
        }

        /// <summary>
        /// Returns CodeDescription instead of CodeName, with the same empty-string result when
        /// nothing matches or the filter fails.
        /// </summary>
        public string CodeDescByInternalID(int InternalID)
        {
            string sDesc = "";
            LoadExisting();
            DataView oView = new DataView(oMyData);
            try
            {

                oView.RowFilter = "InternalID = " + InternalID;
                if (oView.Count > 0)
                    sDesc = Convert.ToString(oView[0].Row["CodeDescription"]);
                return sDesc;
            }
            catch (Exception exc)
            {
                return sDesc;
            }
        }

        public Codes.CodeCategories Category {
            get { return _nCategory; }
            set { _nCategory = value; }
        }

        /// <summary>
        /// Hides the base ObjectData. A category passed in replaces _nCategory for later calls as
        /// well; the default UseConstructor keeps the current one.
        /// </summary>
        public new DataView ObjectData(Codes.CodeCategories Category = Codes.CodeCategories.UseConstructor)
        {
            if (Category != Codes.CodeCategories.UseConstructor)
                _nCategory = Category;

            LoadExisting();
            AddRow();
            DataView oView = new DataView(oMyData);
            // For example, category Fuel gives the filter CategoryKey = 5. The select-all row
            // carries that same key, so it passes the filter.
            oView.RowFilter = "CategoryKey = " + (int)_nCategory;
            // The select-all row has ListOrder 0, so it sorts first unless other rows in the
            // category also have ListOrder 0 or less.
            oView.Sort = "ListOrder ASC";
            return oView;
        }

        /// <summary>
        /// Runs right after LoadExisting, so the table is fresh and neither the row nor the column
        /// exists yet from an earlier call.
        /// </summary>
        private void AddRow()
        {
            if (_bHasSelectAllRow)
            {
                DataRow oRow = oMyData.NewRow();
                oRow["CategoryKey"] = _nCategory;
                oRow["ListOrder"] = 0;
                // CodeKey -1 marks the select-all row. CodeKey is the primary key, so a file row
                // that already has CodeKey -1 would make InsertAt throw ConstraintException.
                oRow["CodeKey"] = -1;
                oRow["CodeName"] = _sSelectAllRowDesc;
                oRow["CodeDescription"] = _sSelectAllRowDesc;

                oMyData.Rows.InsertAt(oRow, 0);
            }

            if (_bHasIsSelectedField && _sIsSelectedFieldName.Length > 0)
            {
                // The new column holds DBNull in every row until the caller sets it.
                oMyData.Columns.Add(_sIsSelectedFieldName, typeof(bool));
            }

        }

        /// <summary>
        /// Only stores the options; nothing is read from disk until a lookup or ObjectData runs.
        /// </summary>
        public Codes(CodeCategories nCategory, bool bHasSelectAllRow = false, string sSelectAllRowDesc = "Select All", bool bHasIsSelectedField = false, string IsSelectedFieldName = "IsSelected") {
            _bFastArrayLoaded = false;
            _nCategory = nCategory;
            _bHasSelectAllRow = bHasSelectAllRow;
            _sSelectAllRowDesc = sSelectAllRowDesc;
            _bHasIsSelectedField = bHasIsSelectedField;
            _sIsSelectedFieldName = IsSelectedFieldName;
        }

        /// <summary>
        /// Builds the InternalID map immediately, so load errors and duplicate InternalIDs throw
        /// from the constructor instead of being turned into -1 by the indexer. The category is
        /// left at UseConstructor.
        /// </summary>
        public Codes(bool LoadFastList) {
            _bFastArrayLoaded = false;
            LoadFastSearchArray();
        }

        public void LoadExisting()
        {
            DataColumn[] aKeys = new DataColumn[1];
            // AppPath and the CodesData setting are joined as plain strings, so any path separator
            // must come from one of them.
            string sFile = this.AppPath + oUser["CodesData"];
            try
            {
                oMyData = DeCompressDataTable(Normetra.Utils.FileSystem.GetFileData(sFile));
            }
            catch (Exception ex)
            {
                // Any read or decompression error is replaced by BadLocalDataException, and the
                // original exception is dropped.
                throw new BadLocalDataException();

            }
            aKeys[0] = oMyData.Columns["CodeKey"];
            // Setting the key throws if CodeKey holds duplicates or nulls. This step sits outside
            // the try, so that error is not converted.
            oMyData.PrimaryKey = aKeys;
        }

        private void LoadFastSearchArray()
        {
            LoadExisting();
            _HashKeys = new Hashtable();
            foreach (DataRow oRow in oMyData.Rows)
            {
                // Hashtable.Add throws on a repeated InternalID. Rows without an InternalID all
                // share the DBNull key, so two of them also collide.
                _HashKeys.Add(oRow["InternalID"], oRow["CodeKey"]);
            }

            // Set only after every row has been added, so a failed build is attempted again next
            // time.
            _bFastArrayLoaded = true;
        }
        #endregion 
    }
}
