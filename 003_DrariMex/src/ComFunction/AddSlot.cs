/*
 * Creates one slot on the SOAP surgery service and reports the result through events instead of
 * letting call errors escape. Execute first checks the ComObject. It then builds an
 * AddSlotRequestBody from its arguments and the stored login, keeps that body in InMessage, and
 * calls AddSlot on a client it disposes afterwards. A failed call raises OnFeil, and a successful
 * one raises OnAddSlotSendt with the returned slot id. ExecuteThread runs Execute again from
 * InMessage and EksternId, so both must be set before it is called.
 */
using System;
using DrariMex.Proxy.BokaDoktorn;
using DrariMex.ComObjects;

namespace DrariMex.ComFunction
{
    internal class AddSlot
    {
        private ComObject comObject;
        private AddSlotRequestBody pInMessage;
        /// <summary>
        /// Caller's own identifier, passed unchanged to whichever event fires so listeners can
        /// match the outcome to their request. Only ExecuteThread reads this property; Execute
        /// takes the value as a parameter.
        /// </summary>
        internal string EksternId { get; set; }

        internal ComObject ComObject { get { return comObject; } set { comObject = value; } }
        internal AddSlotRequestBody InMessage { get { return pInMessage; } set { pInMessage = value; } }

        /// <summary>
        /// resourceId reaches listeners as the decimal string of the long sent to the service.
        /// </summary>
        internal delegate void AddSlotSendt(long slotId, DateTime time, int durationMinutes, string resourceId, string eksternId);
        internal delegate void Feil(string message, string eksternId);


        internal event AddSlotSendt OnAddSlotSendt;
        internal event Feil OnFeil;

        /// <summary>
        /// Raising does nothing when no listener is attached.
        /// </summary>
        protected void FireAddSlotSendt(long slotId, DateTime time, int durationMinutes, string resourceId, string eksternId)
        {
            if (OnAddSlotSendt != null)
                OnAddSlotSendt(slotId, time, durationMinutes, resourceId, eksternId);
        }

        protected void FireFeil(string message, string eksternId)
        {
            if (OnFeil != null)
                OnFeil(message, eksternId);
        }

        public AddSlot()
        {
        }

        public AddSlot(ComObject comObject)
        {
            ComObject = comObject;
        }

        /// <summary>
        /// Returns the service's slot id, or 0 when the call threw.
        /// </summary>
        internal Int64 Execute(DateTime time, int durationMinutes, string restrictions, long resourceId, string eksternId)
        {
            if (ComObject == null)
            {
                throw new ArgumentException("UserObject parameter missing", "UserObject");
            }

            // Any address shorter than five characters is rejected before a client is built.
            if (ComObject.ServerAdress.Length < 5)
            {
                throw new ArgumentException("ServerAdress parameter missing", "serverAdress");
            }

            AddSlotRequestBody inMessage = new AddSlotRequestBody()
            {
                time = time,
                durationMinutes = (uint)durationMinutes,
                restrictions = restrictions,
                resourceId = resourceId,
                uid = ComObject.Uid,
                pwd = ComObject.Pwd
            };

            // The request is stored so that a later ExecuteThread call can repeat it.
            this.pInMessage = inMessage;
            Int64 slotId = 0;

            // The success event is raised outside the try block, so an exception thrown by an
            // OnAddSlotSendt listener propagates to the caller and is not reported as OnFeil.
            bool Fel = false;
            try
            {
                using (SurgeryServicesSoapClient client = new SurgeryServicesSoapClient(Common.Binding("SurgeryServicesSoap", ComObject.ServerAdress), Common.Endpoint(ComObject.ServerAdress)))
                {
                    slotId = client.AddSlot(inMessage.uid, inMessage.pwd, inMessage.time, inMessage.durationMinutes, inMessage.restrictions, inMessage.resourceId);
                }
            }
            catch (Exception ex)
            {
                // Concatenation turns a null InnerException into an empty string, so the message
                // then ends with a bare newline.
                FireFeil(ex.Message + Environment.NewLine + ex.InnerException, eksternId);
                Fel = true;
            }
            if (!Fel)
                FireAddSlotSendt(slotId, inMessage.time, (int)inMessage.durationMinutes, inMessage.resourceId.ToString(), eksternId);


            return slotId;
        }

        internal void ExecuteThread()
        {
            // Throws if InMessage was never set; the parameterless void signature fits a
            // ThreadStart delegate.
            Execute(InMessage.time, (int)InMessage.durationMinutes, InMessage.restrictions, InMessage.resourceId, EksternId);
        }
    }
}
