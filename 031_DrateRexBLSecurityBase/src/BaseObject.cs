using System;

namespace DrateRex.BL.SecurityBase
{
    [Serializable]
    public abstract class Base
    {
        #region EVENT SECTION
        /// <summary>
        /// The event's backing delegate is excluded from serialization, so subscribers such as UI
        /// forms are not serialized with the object; after deserialization the event is null until
        /// handlers are attached again.
        /// </summary>
        [field: NonSerializedAttribute()]
        public event MyEventHandler1 MsgReceived;

        protected void SendAMessage(ref object oSender, ref object oMsg)
        {
            // The null check skips raising the event when nothing is subscribed, avoiding a
            // NullReferenceException.
            if (MsgReceived != null)
                MsgReceived(ref oSender, ref oMsg);
        }
        #endregion
        //BELOW IS THE APP STATUS CHANGE REQUEST - ALRATOClient.BL.VDX --> TO --> UI
        #region EVENT FOR APP STATUS CODE
        //------------------APP STATUS CODE -------------------------
        //this is the delegate --Event from component to attached app
        [field: NonSerializedAttribute()]
        public event MyEventHandler2 AppStatusRequest;
        //This is the one that change the ALRATOClient.BL.VDX APPLICATION STATUS
        //THIS IS CALLED FROM OTHER CLASSES
        protected void ChangeTheAppStatus(ref object oSender, ref object oMsg)
        {
            // With no handler attached the status change request is silently dropped.
            if (AppStatusRequest != null)
                AppStatusRequest(ref oSender, ref oMsg);
        }
        #endregion
    }
    //this is the delegate to sent a message to the attached application
    //the MSG
    public delegate void MyEventHandler1(ref object oSender, ref object oMsg);
    //this is the Status
    public delegate void MyEventHandler2(ref object oSender, ref object oMsg);
}
