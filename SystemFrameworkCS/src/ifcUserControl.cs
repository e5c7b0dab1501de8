using System;
using System.Windows.Forms;

namespace SystemFrameworkCS
{
    /// <summary>
    /// Interface for physical user controls. This interface ensures that proper methods will always be
    /// available for updates, hot key functionality, etc.
    /// </summary>
    public interface ifcUserControl
    {
        /// <summary>
        /// Raised to pass status text to the parent form.
        /// </summary>
        event dlgStatus UpdateStatus;
        /// <summary>
        /// Raised when an exchange with the device fails.
        /// </summary>
        event dlgCommunicationFailed CommunicationFailed;
        /// <summary>
        /// Raised when the configuration is cleared.
        /// </summary>
        event dlgClear ConfigurationClear;


        /// <summary>
        /// Clears every configuration field in the control; blnUpdateForm says whether the form is
        /// refreshed to show the cleared state as well.
        /// </summary>
        void Clear(bool blnUpdateForm);

        /// <summary>
        /// Gets the data for each configuration field in the control and prepares it for transmission to
        /// the device via LCRComm.dll.
        /// </summary>
        void Save();



        /// <summary>
        /// Enables or disables the send menu item on the parent form.
        /// </summary>
        /// <param name="blnEnable">
        /// Specifies whether the menu item should be enabled or not.
        /// </param>
        void EnableApplyToLCR(bool blnEnable);



        /// <summary>
        /// Called when this control becomes the active panel on the parent form.
        /// </summary>
        void Activate();


        /// <summary>
        /// Gets the current configuration from the LCR and populates the UI with that data.
        /// </summary>
        /// <param name="ccnWalk">
        /// A reference to the control collection for the current user control.
        /// </param>
        /// <returns>
        /// Boolean value representing success (<c>true</c>) or failure (<c>false</c>).
        /// </returns>
        bool RetrieveDataFromLCR(Control.ControlCollection ccnWalk);
    }
}
