/*
 * Fetches bookings from the SOAP service and hands the array to OnNewBooking listeners; Execute
 * returns nothing. Callers set the query properties first. Two flags choose between a
 * time-period-and-resource query, a time-period query, and the service's new-bookings call. A
 * thrown call raises OnFeil with an empty external id, and the booking event is then skipped.
 */
using System;
using DrariMex.Proxy.BokaDoktorn;
using DrariMex.ComObjects;


namespace DrariMex.ComFunction
{
    internal class GetNewBookings
    {
        private ComObject comObject;
        internal ComObject ComObject { get { return comObject; } set { comObject = value; } }

        /// <summary>
        /// Read only by Execute; when false, fromDate and toDate are ignored.
        /// </summary>
        internal bool useTimeperiode { get; set; }
        internal DateTime fromDate { get; set; }
        internal DateTime toDate { get; set; }
        internal bool useResourceID { get; set; }
        /// <summary>
        /// Parsed to a long only when both flags are true.
        /// </summary>
        internal string ResourceID { get; set; }

        internal delegate void NewBooking(BookingTransfer[] newBookings);
        internal delegate void Feil(string message, string eksternId);

        internal event NewBooking OnNewBooking;
        internal event Feil OnFeil;

        protected void FireNewBooking(BookingTransfer[] newBookings)
        {
            if (OnNewBooking != null)
                OnNewBooking(newBookings);
        }

        /// <summary>
        /// No caller identifier exists here, so listeners always receive "" as the second argument.
        /// </summary>
        protected void FireFeil(string message)
        {
            if (OnFeil != null)
                OnFeil(message, "");
        }

        public GetNewBookings()
        {
        }
        public GetNewBookings(ComObject comObject)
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

            BookingTransfer[] newBookings = null;
            bool Fel = false;
            try
            {
                using (SurgeryServicesSoapClient client = new SurgeryServicesSoapClient(Common.Binding("SurgeryServicesSoap", ComObject.ServerAdress), Common.Endpoint(ComObject.ServerAdress)))
                {
                    // useResourceID alone has no effect: with useTimeperiode false, control falls
                    // through to GetNewBookings, and ResourceID is not read.
                    if (useResourceID == true && useTimeperiode == true)
                    {
                        Int64 rid = 0;
                        // A ResourceID that does not parse, such as "" or null, is sent as 0.
                        Int64.TryParse(ResourceID, out rid);
                        newBookings = client.GetBookingsByTimePeriodAndResource(ComObject.Uid, ComObject.Pwd, TimePeriodOption.SlotDate, fromDate, toDate,rid);

                    }
                    else if (useTimeperiode == true)
                    {
                        // fromDate and toDate are passed through unchanged; their order is not
                        // checked here.
                        newBookings = client.GetBookingsByTimePeriod(ComObject.Uid, ComObject.Pwd, TimePeriodOption.SlotDate,fromDate,toDate);
                    }
                    else
                    {
                        newBookings = client.GetNewBookings(ComObject.Uid, ComObject.Pwd);
                    }
                }
            }
            catch (Exception ex)
            {
                FireFeil(ex.Message + Environment.NewLine + ex.InnerException);
                Fel = true;
            }

            // Listeners get exactly what the service returned; this method adds no null or empty
            // check.
            if(!Fel)
                FireNewBooking(newBookings);
 
        }

    }
}
