/*
 * Fetches booking cancellations from the SOAP service and raises OnNewCancellation with the array
 * it receives. Execute returns nothing, so callers set the query properties beforehand and read
 * the result from the event. The two flags pick one of three service calls, which mirror the
 * booking queries. If the call throws, OnFeil receives the exception text with an empty external
 * id, and the cancellation event is not raised.
 */
using System;
using System.ServiceModel;
using DrariMex.Proxy.BokaDoktorn;
using DrariMex.ComObjects;

namespace DrariMex.ComFunction
{
    internal class GetNewCancellations
    {
        private ComObject comObject;
        internal ComObject ComObject { get { return comObject; } set { comObject = value; } }

        /// <summary>
        /// When false, the date range properties are not sent at all.
        /// </summary>
        internal bool useTimeperiode { get; set; }
        internal DateTime fromDate { get; set; }
        internal DateTime toDate { get; set; }
        internal bool useResourceID { get; set; }
        /// <summary>
        /// Only used when useTimeperiode is also true; otherwise the value is ignored.
        /// </summary>
        internal string ResourceID { get; set; }
        internal delegate void NewCancellation(CancelledBookingTransfer[] newCancellation);
        internal delegate void Feil(string message, string eksternId);

        internal event NewCancellation OnNewCancellation;
        internal event Feil OnFeil;

        protected void FireNewCancellation(CancelledBookingTransfer[] newCancellation)
        {
            if (OnNewCancellation != null)
                OnNewCancellation(newCancellation);
        }

        /// <summary>
        /// Always passes "" as the external id, because these requests carry no caller identifier.
        /// </summary>
        protected void FireFeil(string message)
        {
            if (OnFeil != null)
                OnFeil(message,"");
        }


        public GetNewCancellations()
        {
        }

        public GetNewCancellations(ComObject comObject)
        {
            ComObject = comObject;
        }

        internal void Execute()
        {
            if (ComObject == null)
            {
                throw new ArgumentException("UserObject parameter missing", "UserObject");
            }

            if (ComObject.ServerAdress.Length < 5)
            {
                throw new ArgumentException("ServerAdress parameter missing", "serverAdress");
            }

            CancelledBookingTransfer[]  newCancellation = null;

            bool Fel = false;
            try
            {
                using (SurgeryServicesSoapClient client = new SurgeryServicesSoapClient(Common.Binding("SurgeryServicesSoap", ComObject.ServerAdress), Common.Endpoint(ComObject.ServerAdress)))
                {
                    // Example: useResourceID true and useTimeperiode false selects
                    // GetNewCancellations, so ResourceID is ignored.
                    if (useResourceID == true && useTimeperiode == true)
                    {
                        Int64 rid = 0;
                        // A failed parse leaves rid at 0, and that value is still sent to the
                        // service.
                        Int64.TryParse(ResourceID, out rid);
                        // This service method lists the resource before the time period in its
                        // name, but its arguments follow the same order as the booking query.
                        newCancellation = client.GetCancellationsByResourceAndTimePeriod(ComObject.Uid, ComObject.Pwd, TimePeriodOption.SlotDate, fromDate, toDate, rid);

                    }
                    else if (useTimeperiode == true)
                    {
                        newCancellation = client.GetCancellationsByTimePeriod(ComObject.Uid, ComObject.Pwd, TimePeriodOption.SlotDate, fromDate, toDate);
                    }
                    else
                    {
                        newCancellation = client.GetNewCancellations(ComObject.Uid, ComObject.Pwd);
                    }
                }
            }
            catch (Exception ex)
            {
                //FEIL
                FireFeil(ex.Message + Environment.NewLine + ex.InnerException);
                // Set so the success event below is skipped; raising it outside the try also keeps
                // listener exceptions from being reported as OnFeil.
                Fel = true;
            }

            if(!Fel)
                FireNewCancellation(newCancellation);
 
        }

    }
}
