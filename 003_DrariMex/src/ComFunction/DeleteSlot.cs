/*
 * Deletes one slot by id on the SOAP service and reports the outcome through events. Execute
 * checks the ComObject, parses the string id, and builds and stores a DeleteSlotByIdRequestBody.
 * It then calls DeleteSlotById on a client it disposes afterwards. A failure raises OnFeil, and
 * success raises OnSlotDeleted with the service's result turned into a string. ExecuteThread
 * repeats the call from InMessage and EksternId.
 */
using System;
using DrariMex.Proxy.BokaDoktorn;
using DrariMex.ComObjects;

namespace DrariMex.ComFunction
{
    internal class DeleteSlot
    {
        private ComObject comObject;
        private DeleteSlotByIdRequestBody pInMessage;

        internal ComObject ComObject { get { return comObject; } set { comObject = value; } }
        internal DeleteSlotByIdRequestBody InMessage { get { return pInMessage; } set { pInMessage = value; } }

        internal delegate void SlotDeleted(string slotId, string eksternId);
        internal delegate void Feil(string message, string eksternId);
        internal string EksternId { get; set; }

        internal event SlotDeleted OnSlotDeleted;
        internal event Feil OnFeil;

        protected void FireSlotDeleted(string slotId, string eksternId)
        {
            if (OnSlotDeleted != null)
                OnSlotDeleted(slotId, eksternId);
        }

        protected void FireFeil(string message, string eksternId)
        {
            if (OnFeil != null)
                OnFeil(message, eksternId);
        }

        public DeleteSlot()
        {
        }

        public DeleteSlot(ComObject comObject)
        {
            ComObject = comObject;
        }

        internal Int64 Execute(string slotId, string eksternId)
        {
            if (ComObject == null)
            {
                throw new ArgumentException("UserObject parameter missing", "UserObject");
            }

            if (ComObject.ServerAdress.Length < 5)
            {
                throw new ArgumentException("ServerAdress parameter missing", "serverAdress");
            }

            Int64 sId;
            // The TryParse result is ignored, so an id such as "abc" or null leaves sId at 0, and
            // the request is sent with identifier 0.
            Int64.TryParse(slotId, out sId);

            DeleteSlotByIdRequestBody inMessage = new DeleteSlotByIdRequestBody()
            {
                uid = ComObject.Uid,
                pwd = ComObject.Pwd,
                identifier = sId
            };

            this.pInMessage = inMessage;
            // Stays 0 when the call throws; this is also what Execute returns in that case.
            Int64 resultId = 0;

            bool Fel=false;
            try
            {
                using (SurgeryServicesSoapClient client = new SurgeryServicesSoapClient(Common.Binding("SurgeryServicesSoap", ComObject.ServerAdress), Common.Endpoint(ComObject.ServerAdress)))
                {
                    resultId = client.DeleteSlotById(inMessage.uid, inMessage.pwd, sId);
                }
            }
            catch (Exception ex)
            {
                FireFeil(ex.Message + Environment.NewLine + ex.InnerException, eksternId);
                Fel = true;
            }
            if(!Fel)
                FireSlotDeleted(resultId.ToString(), eksternId);

           
            return resultId;
        }

        internal void ExecuteThread()
        {
            // The long goes back through a string: identifier 42 becomes "42", and Execute parses
            // it back to 42.
            Execute(InMessage.identifier.ToString(), EksternId);
        }
    }
}
