/*
 * Keeps a set of System.Threading.Timer objects keyed by integer IDs, so callers create a paused
 * timer, then start, stop or delete it by ID. Each timer carries an object array holding the
 * caller's callback, its state and a flag. On each tick, TimerTick unpacks that array. When the
 * flag is set and the ISynchronizeInvoke object given to the constructor needs another thread,
 * TimerTick runs itself again through Invoke before calling the callback. Errors are logged and
 * reported as TIMER_RETURN_CODES values instead of being thrown, and Dispose deletes every timer
 * still held.
 */
using System;
using System.ComponentModel;
using System.Threading;
using System.Collections;
using NLog;


namespace SystemFrameworkCS
{
    public class clsTimers
    {

        /// <summary>
        /// Matches TimerTick's signature so TimerTick can be passed to ISynchronizeInvoke.Invoke.
        /// </summary>
        private delegate void _dlgTimerSynchronize(object objState);

        public delegate void tmrCallback(object objState);   // callback (your function to be called when timer times out) must be of  this type 



        #region Surgically inserted logger
        private Logger _log = NLog.LogManager.GetCurrentClassLogger();
        #endregion

        /// <summary>
        /// These values run from 0 to 7, while created IDs start at 1001, so CreateTimer's error
        /// value can be told apart from a real ID.
        /// </summary>
        public enum TIMER_RETURN_CODES { TRC_TIMER_STARTED, TRC_TIMER_STOPPED, TRC_TIMER_DELETED, TRC_TIMER_DOES_NOT_EXIST, TRC_TIMER_COULD_NOT_BE_CREATED, TRC_TIMER_COULD_NOT_BE_STARTED, TRC_TIMER_COULD_NOT_BE_STOPPED, TRC_TIMER_COULD_NOT_BE_DELETED };

        private ISynchronizeInvoke _objSynch;
        private TimerCallback _tckTimerCallback;

        /// <summary>
        /// Last ID handed out; CreateTimer pre-increments it, so the first timer gets 1001.
        /// </summary>
        private int _intTimerID = 1000;

        /// <summary>
        /// Maps each timer ID to its Timer; every public method looks timers up here.
        /// </summary>
        private SortedList _sltTimers = new SortedList();



        public clsTimers(ISynchronizeInvoke objSynch)
        {


            #region Surgically inserted logger

            try
            {
                _log.Debug("Debug Info");
                _log.Info("Test Info");
                #endregion

                 _objSynch = objSynch;
                // All timers share this one callback; what differs per timer comes only from the
                // state array built in CreateTimer.
                _tckTimerCallback = new TimerCallback(TimerTick);
            }
            catch (Exception exc)
            {
                _log.ErrorException("Test Exception", exc);
            }
        }

        ~clsTimers() { }



        public void Dispose()
        {
            ICollection TimerIDs = null;
            try
            {
                TimerIDs = _sltTimers.Keys;

                // The keys are copied first because DeleteTimer removes entries, and changing the
                // SortedList while enumerating its live Keys would throw.
                foreach (int TimerID in new ArrayList(TimerIDs))
                    DeleteTimer(TimerID);
            }
            catch (Exception exc) {
                _log.ErrorException(exc.Message, exc);
            }
        }

        public int CreateTimer(clsTimers.tmrCallback funCallback, object objState, bool blnSynchronizeToMainThread)
        {


            int intTimerID;
            Timer tmrTimer = null;

            try
            {
                // Infinite due time and period keep the timer idle until StartTimer. The array
                // order (callback, state, flag) must match the indexes TimerTick reads.
                tmrTimer = new Timer(this._tckTimerCallback, new object[] { funCallback, objState, blnSynchronizeToMainThread }, Timeout.Infinite, Timeout.Infinite);

                intTimerID = ++this._intTimerID;
                this._sltTimers.Add(intTimerID, tmrTimer);
            }
            catch (Exception exc)
            {
                // Returned in place of an ID, so callers must check for this value (4) before
                // using the result.
                intTimerID = (int)TIMER_RETURN_CODES.TRC_TIMER_COULD_NOT_BE_CREATED;
                _log.ErrorException(exc.Message, exc);
            }
            return intTimerID;
        }


        public TIMER_RETURN_CODES StartTimer(int intTimerID, int intStartDelay, int intPeriod)
        {
            // Stays the result when the ID is unknown, since only a found timer changes it.
            TIMER_RETURN_CODES trcTimerReturnCode = TIMER_RETURN_CODES.TRC_TIMER_DOES_NOT_EXIST;
            Timer tmrTimer = null;

            try
            {
                if (this._sltTimers.ContainsKey(intTimerID))
                {
                    tmrTimer = (Timer)this._sltTimers.GetByIndex(this._sltTimers.IndexOfKey(intTimerID));
                    // Delay and period are in milliseconds; for example, 500 and 1000 give ticks
                    // at 0.5 s, 1.5 s and 2.5 s. A period of Timeout.Infinite fires once.
                    tmrTimer.Change(intStartDelay, intPeriod);

                    trcTimerReturnCode = TIMER_RETURN_CODES.TRC_TIMER_STARTED;
                }
            }
            catch (Exception exc)
            {
                trcTimerReturnCode = TIMER_RETURN_CODES.TRC_TIMER_COULD_NOT_BE_STARTED;
                _log.ErrorException(exc.Message, exc);
            }

            return trcTimerReturnCode;
        }


        public TIMER_RETURN_CODES StopTimer(int intTimerID)
        {
            TIMER_RETURN_CODES trcTimerReturnCode = TIMER_RETURN_CODES.TRC_TIMER_DOES_NOT_EXIST;
            Timer tmrTimer = null;

            try
            {
                if (this._sltTimers.ContainsKey(intTimerID))
                {
                    tmrTimer = (Timer)this._sltTimers.GetByIndex(this._sltTimers.IndexOfKey(intTimerID));
                    // The timer stays in the list, so StartTimer can restart it later.
                    tmrTimer.Change(Timeout.Infinite, Timeout.Infinite);

                    trcTimerReturnCode = TIMER_RETURN_CODES.TRC_TIMER_STOPPED;
                }
            }
            catch (Exception exc)
            {
                trcTimerReturnCode = TIMER_RETURN_CODES.TRC_TIMER_COULD_NOT_BE_STOPPED;
                _log.ErrorException(exc.Message, exc);
            }
            return trcTimerReturnCode;
        }


        public TIMER_RETURN_CODES DeleteTimer(int intTimerID)
        {
            TIMER_RETURN_CODES trcTimerReturnCode = TIMER_RETURN_CODES.TRC_TIMER_DOES_NOT_EXIST;
            Timer tmrTimer = null;

            try
            {
                if (this._sltTimers.ContainsKey(intTimerID))
                {
                    tmrTimer = (Timer)this._sltTimers.GetByIndex(this._sltTimers.IndexOfKey(intTimerID));
                    // The timer is halted and disposed before its entry is removed, so no ID is
                    // left pointing at a disposed timer.
                    tmrTimer.Change(Timeout.Infinite, Timeout.Infinite);

                    tmrTimer.Dispose();

                    this._sltTimers.Remove(intTimerID);

                    trcTimerReturnCode = TIMER_RETURN_CODES.TRC_TIMER_DELETED;
                }
            }
            catch (Exception exc)
            {
                trcTimerReturnCode = TIMER_RETURN_CODES.TRC_TIMER_COULD_NOT_BE_DELETED;
                _log.ErrorException(exc.Message, exc);
            }
            return trcTimerReturnCode;
        }


        private void TimerTick(object objState)
        {
            bool blnSynchronizeToMainThread = false;
            tmrCallback funCallback = null;
            object objStateForCallback = null;
            object[] objArray = null;


            try
            {
                objArray = (object[])objState;
                funCallback = (tmrCallback)objArray[0];
                objStateForCallback = objArray[1];
                blnSynchronizeToMainThread = (bool)objArray[2];

                // On the marshalled second pass, InvokeRequired is false, so that pass reaches the
                // callback. The return stops the callback from also running on the timer's pool
                // thread.
                if (blnSynchronizeToMainThread && this._objSynch.InvokeRequired)
                {
                    _objSynch.Invoke(new _dlgTimerSynchronize(this.TimerTick), new object[] { objState });

                    return;
                }

                // Exceptions from the callback are caught and logged below, so they do not escape
                // onto the timer thread.
                funCallback(objStateForCallback);
            }
            catch (Exception exc)
            {
                _log.ErrorException(exc.Message, exc);
            }
        }
    }
}
