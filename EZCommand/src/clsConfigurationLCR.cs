using System;
using System.Data;
using System.ComponentModel;
using System.Xml.Serialization;

using SLF;
using SystemFrameworkCS;
using Dialogs;
using NLog;

namespace EZCommand
{
   /// <summary>
   /// Represents a LCR configuration, consisting of: LCR data points, LCR alarm (status SSM) limits, and product units.
   /// </summary>
   public partial class clsConfigurationLCR
   {
      #region events

      /// <summary>
      /// Delegate for allowing clients to subscribe to the events
      /// </summary>
      public event dlgStatus UpdateStatus;
      public event dlgUpdateCurrentPage UpdateCurrentPage;
      #endregion

      #region field variables

      #region indexes for product unit and LP number
      /// <summary>
      /// These indexes start at the first entry (one-based). Each setter below mirrors its value
      /// into one GENERAL row, so the field and that row stay in step only when set through the
      /// property.
      /// </summary>
      private int _intProductNumber = 1;
      private int _intLinearizationPointNumber = 1;
      private int _intPOSProductNumber = 1;
      private int _intPOSCashNumber = 1;
      private int _intPOSMiscNumber = 1;
      private int _intPOSTaxNumber = 1;
      private int _intPOSVolumeNumber = 1;
      #endregion

      /// <summary>
      /// fully qualified name of the current configuration
      /// </summary>
      private string _strFQN = "";

      // flag to block processing of fields (used only when setting up the controls)
      private bool _blnFieldChange = true;

      #region flags and arrays for processing
      private bool _blnNew;				// flag for new configuration
      private bool _blnDirty;				// flag that the configuratoin has been changed
      private bool _blnCancel;        // flag for cancel, used to abandon load and revert
      // data structure of the configuration
      private DataSet _dstConfiguration;
      // array of control errors
      private string[] _strErrorArray;
      #endregion

      #region background workers
      private BackgroundWorker _bwWriteConfigurationToLCR;
      #endregion

      #region forms
      private frmProgress _frmProgress;
      #endregion

      // message box with a check box
      private MessageCheckBox configMessageCheckBox;
      #endregion

      #region property methods
      /// <summary>
      /// Is the current configuration new
      /// </summary>
      public bool IsNew
      {
         get { return _blnNew; }
      }

      /// <summary>
      /// returns the current configuration
      /// </summary>
      public DataSet Configuration
      {
         get { return _dstConfiguration; }
      }

      /// <summary>
      /// Is the current configuration newer than the stored version
      /// </summary>
      public bool IsDirty
      {
         get { return _blnDirty; }
      }

      /// <summary>
      /// Linearization Point Property
      /// </summary>
      public int LinearizationPointNumber
      {
         get { return _intLinearizationPointNumber; }
         set 
         {	// save the value
            // None of these index setters set the dirty flag; only the field and the GENERAL row
            // change.
            _intLinearizationPointNumber = value;

            // update to LCR configuration
            DataRow[] drArray = null;
            // The field is saved before the table lookup, so if no GENERAL row has ID '51' the
            // getter returns the new value while the table keeps its old one. The number is quoted
            // in the filter, so ID is compared to the text '51'. A missing GENERAL table makes
            // this throw.
            drArray = _dstConfiguration.Tables["GENERAL"].Select("ID = '" + 51.ToString() + "'");
            if (drArray.Length > 0)
               drArray[0]["Value"] = value;
         }
      }

      /// <summary>
      /// Product number property
      /// </summary>
      public int ProductNumber
      {
         get { return _intProductNumber; }
         set
         {	// save the value
            _intProductNumber = value;

            // update to LCR configuration
            DataRow[] drArray = null;
            // Same pattern as the linearization point, against GENERAL row ID '0'.
            drArray = _dstConfiguration.Tables["GENERAL"].Select("ID = '" + 0.ToString() + "'");
            if (drArray.Length > 0)
               drArray[0]["Value"] = value;
         }
      }

      /// <summary>
      /// POS Product number property
      /// </summary>
      public int POSProductNumber
      {
         get { return _intPOSProductNumber; }
         set
         {	// save the value
            _intPOSProductNumber = value;

            // update to LCR configuration
            DataRow[] drArray = null;
            // Mirrors into GENERAL row ID '197'; no row means only the field changes.
            drArray = _dstConfiguration.Tables["GENERAL"].Select("ID = '" + 197.ToString() + "'");
            if (drArray.Length > 0)
               drArray[0]["Value"] = value;
         }
      }

      /// <summary>
      /// POS Cash Size number property
      /// </summary>
      public int POSCashNumber
      {
         get { return _intPOSCashNumber; }
         set
         {	// save the value
            _intPOSCashNumber = value;

            // update to LCR configuration
            DataRow[] drArray = null;
            // Mirrors into GENERAL row ID '212'; no row means only the field changes.
            drArray = _dstConfiguration.Tables["GENERAL"].Select("ID = '" + 212.ToString() + "'");
            if (drArray.Length > 0)
               drArray[0]["Value"] = value;
         }
      }

      /// <summary>
      /// POS Misc Number number property
      /// </summary>
      public int POSMiscNumber
      {
         get { return _intPOSMiscNumber; }
         set
         {	// save the value
            _intPOSMiscNumber = value;

            // update to LCR configuration
            DataRow[] drArray = null;
            // Mirrors into GENERAL row ID '233'; no row means only the field changes.
            drArray = _dstConfiguration.Tables["GENERAL"].Select("ID = '" + 233.ToString() + "'");
            if (drArray.Length > 0)
               drArray[0]["Value"] = value;
         }
      }

      /// <summary>
      /// POS Tax number property
      /// </summary>
      public int POSTaxNumber
      {
         get { return _intPOSTaxNumber; }
         set
         {	// save the value
            _intPOSTaxNumber = value;

            // update to LCR configuration
            DataRow[] drArray = null;
            // Mirrors into GENERAL row ID '206'; no row means only the field changes.
            drArray = _dstConfiguration.Tables["GENERAL"].Select("ID = '" + 206.ToString() + "'");
            if (drArray.Length > 0)
               drArray[0]["Value"] = value;
         }
      }

      /// <summary>
      /// POS Volume number property
      /// </summary>
      public int POSVolumeNumber
      {
         get { return _intPOSVolumeNumber; }
         set
         {	// save the value
            _intPOSVolumeNumber = value;

            // update to LCR configuration
            DataRow[] drArray = null;
            // Mirrors into GENERAL row ID '219'; no row means only the field changes.
            drArray = _dstConfiguration.Tables["GENERAL"].Select("ID = '" + 219.ToString() + "'");
            if (drArray.Length > 0)
               drArray[0]["Value"] = value;
         }
      }

      /// <summary>
      /// Combination of the path and the file name
      /// </summary>
      public string FQN
      {
         get { return _strFQN; }
         set { _strFQN = value; }
      }
      #endregion

      #region Configuration NLOG initializations
      private Logger _log = LogManager.GetCurrentClassLogger();
      #endregion

      #region constructors
      /// <summary>
      /// default constructor
      /// </summary>
      public clsConfigurationLCR()
      {
         // Any exception during setup is logged and not rethrown, so a caller still gets an
         // instance even when the empty configuration or the message box was not created.
         try
         {
            _log.Debug("START: clsConfigurationLCR");

            // make a empty configuration
            InitializeConfiguration();

            // instantiate the MessageCheckBox
            configMessageCheckBox = new MessageCheckBox();

         }
         catch (Exception ex)
         {
            _log.ErrorException(ex.Message, ex);
         }
         finally
         {
            _log.Debug("END: clsConfigurationLCR");
         }
      }
      #endregion

      #region destructors
      ~clsConfigurationLCR()
      {
      }

      /// <summary>
      /// destructor for GC
      /// </summary>
      public void Dispose()
      {
         // Every index setter writes into this data set, so none of them should be used after this
         // call.
         _dstConfiguration.Dispose();
      }
      #endregion
   }
}
