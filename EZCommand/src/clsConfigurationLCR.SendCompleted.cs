/*
 * Finishes and tracks a background configuration send to the LCR, and pushes edited field values
 * into the configuration by walking the form's controls. Worker progress steps the progress form;
 * on completion, cancellation is reported, the progress form is told the operation ended, and the
 * worker is disposed.
 */
using System;
using System.Windows.Forms;
using System.ComponentModel;

using C1.Win.C1List;
using C1.Win.C1Input;

using SystemFrameworkCS;


namespace EZCommand
{
	public partial class clsConfigurationLCR 
	{
		// Generic cref's for delegates
		public delegate void dlgUpdateCurrentPage( );

		void ConfigurationSendCompleted( object sender, RunWorkerCompletedEventArgs e )
		{
			try
			{
				_log.Debug( "START: ConfigurationSendCompleted" );
				BackgroundWorker bw = sender as BackgroundWorker;

				if( e.Cancelled )
					StatusDisplay( "Configuration download to LCR cancelled", false, false, true );

				// Only closed here: WriteConfigurationToLCR releases the form once ShowDialog returns.
				// Disposed inside its own modal loop, it can leave Mono's ShowDialog waiting for good.
				if( _frmProgress != null )
				{
					_frmProgress.OperationComplete();
				}

				bw.Dispose();
			}
			catch( Exception error )
			{
				_log.ErrorException( error.Message, error );
			}
			finally
			{
				_log.Debug( "END: ConfigurationSendCompleted" );
			}
		}

		void ConfigurationSendProgressChanged( object sender, ProgressChangedEventArgs e )
		{
			BackgroundWorker bw = sender as BackgroundWorker;

			if( bw.CancellationPending )
				bw.CancelAsync();

			// Update frmProgress
			if( _frmProgress != null )
				_frmProgress.ProgressStep();

		}

		public bool UpdateConfiguration( Control.ControlCollection ccnControls, bool blnRecursed  )
		{
			try
			{
				_log.Debug( "START: UpdateConfiguration" );
				// _blnFieldChange is cleared for the walk and set back in finally only by the
				// outermost call, so nested group and panel walks do not re-enable it early.
				_blnFieldChange = false;
				foreach (Control c in ccnControls)
				{
					// Controls named gbx or pnl are containers and are recursed into; every other
					// control is handled as if the user had left it.
					if (c.Name.StartsWith("gbx") || c.Name.StartsWith("pnl"))
					{
						if (!UpdateConfiguration(c.Controls, true))
							return false; // User cancelled this operation.
						continue;
					}
					ctlWalk_Leave(c, null);
				}
				return true;
			}
			catch( Exception error )
			{
				StatusDisplay( "Configuration failed to download to the LCR.", false, false, true );
				_log.ErrorException( error.Message, error );
			}
			finally
			{
				if( ! blnRecursed )
					_blnFieldChange = true;

				_log.Debug( "END: UpdateConfiguration" );
			}

			// Reached only after an exception is caught, so a failure returns false just like a
			// cancel.
			return false;
		}
	}
}
