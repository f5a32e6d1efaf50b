using System;
using System.Threading;
using System.Reflection;
using System.Runtime.InteropServices;
using DrariMex.ComObjects;
using DrariMex.ComFunction;
using DrariMex.Extentions;
using DrariMex.Proxy.BokaDoktorn;

namespace DrariMex
{
    public class Entry
    {
        public Entry()
        {
        }

        #region COM object

        [
            System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None),
            System.Runtime.InteropServices.ComSourceInterfaces(typeof(IEventsEntry)),
            System.Runtime.InteropServices.Guid(EntryComClass.ClassId),
        ]
        public class EntryComClass : IEntry
        {
            #region Interface

            // These GUIDs provide the COM identity for this class 
            // and its COM interfaces. If you change them, existing 
            // clients will no longer be able to access the class.
            internal const string ClassId = "202F129C-DFBD-41E4-9F2D-C02E600A4C9F";
            internal const string InterfaceId = "A7FF9AEC-8182-4F4F-9FE2-18887B11BBE7";
            internal const string EventsId = "28DB63CB-51A7-4625-AF5D-350AC4B7F734";

            #endregion

            #region Krav til COM objektet

            // A creatable COM class must have a public constructor with no
            // parameters; otherwise COM registration fails.
            public EntryComClass()
            {
            }

            #endregion

            #region Events

            public event SlotDeleted OnSlotDeleted;
            public event ResourcesRecieved OnResourcesRecieved;
            public event NewCancellation OnNewCancellation;
            public event NewBooking OnNewBooking;
            public event AddSlotSendt OnAddSlotSendt;
            public event Feil OnFeil;

            private void FireSlotDeleted(string slotId, string eksternId)
            {
                if (OnSlotDeleted != null) OnSlotDeleted(slotId, eksternId);
            }

            private void FireResourcesRecieved(string resources)
            {
                if (OnResourcesRecieved != null) OnResourcesRecieved(resources);
            }

            private void FireNewBooking(BookingTransfer[] newBookings)
            {
                if (newBookings != null)
                {
                    if (OnNewBooking != null)
                    {
                        try
                        {
                            foreach (BookingTransfer bookingItem in newBookings)
                            {
                                string slotID = bookingItem.Slot.Id.ToString();
                                string resourceID = bookingItem.Slot.Resource.Id.ToString();
                                DateTime ddmmyyyyTime = bookingItem.Slot.Time;
                                int durationMinutes = (int)bookingItem.Slot.DurationMinutes;
                                string bookingNumber = bookingItem.BookingNumber;
                                DateTime ddmmyyyyBookedDate = bookingItem.BookedDate;
                                string companyName = bookingItem.CompanyName;
                                string information = bookingItem.Information;
                                string excessAmount = bookingItem.ExcessAmount.ToString();
                                string patientAddress = bookingItem.PatientAddress;
                                string patientEmail = bookingItem.PatientEmail;
                                string patientInformation = bookingItem.PatientInformation;
                                string patientInjuryNumber = bookingItem.PatientInjuryNumber;
                                string patientInsuranceNumber = bookingItem.PatientInsuranceNumber;
                                string patientName = bookingItem.PatientName;
                                string patientPhone = bookingItem.PatientPhone;
                                string patientSocialSecurityNumber = bookingItem.PatientSocialSecurityNumber;
                                string patientSymptom = bookingItem.PatientSymptom;
                                string paymentInformation = bookingItem.PaymentInformation;
                                string insuranceInstructionMessage = "";
                                string insuranceInstructionName = "";

                                if (bookingItem.InsuranceInstruction != null)
                                {
                                    insuranceInstructionMessage = bookingItem.InsuranceInstruction.Message;
                                    insuranceInstructionName = bookingItem.InsuranceInstruction.Name;
                                }

                                OnNewBooking(slotID, resourceID, ddmmyyyyTime.ToCustomString(), durationMinutes, bookingNumber, ddmmyyyyBookedDate.ToCustomString(),
                                             companyName, information, excessAmount, patientAddress, patientEmail, patientInformation, patientInjuryNumber, patientInsuranceNumber,
                                             patientName, patientPhone, patientSocialSecurityNumber, patientSymptom, paymentInformation, insuranceInstructionMessage,
                                             insuranceInstructionName);
                            }
                        }
                        catch (Exception ex)
                        {
                            FireFeil(ex.Message, "");
                        }
                    }
                }
            }

            private void FireNewCancellation(CancelledBookingTransfer[] newCancellations)
            {
                if (newCancellations != null)
                {
                    if (OnNewCancellation != null)
                    {
                        try
                        {
                            foreach (CancelledBookingTransfer cancelBookingItem in newCancellations)
                            {
                                string slotID = cancelBookingItem.Slot.Id.ToString();
                                string resourceID = cancelBookingItem.Slot.Resource.Id.ToString();
                                DateTime ddmmyyyyTime = cancelBookingItem.Slot.Time;
                                int durationMinutes = (int)cancelBookingItem.Slot.DurationMinutes;
                                string bookingNumber = cancelBookingItem.BookingNumber;
                                string companyName = cancelBookingItem.CompanyName;
                                string information = cancelBookingItem.Information;
                                string reason = cancelBookingItem.Reason;
                                DateTime ddmmyyyyCancelledDate = cancelBookingItem.CancelledDate;

                                OnNewCancellation(slotID, resourceID, ddmmyyyyTime.ToCustomString(), durationMinutes, bookingNumber, companyName, information,
                                                  reason, ddmmyyyyCancelledDate.ToCustomString());
                            }
                        }
                        catch (Exception ex)
                        {
                            FireFeil(ex.Message,"");
                        }
                    }
                }
            }

            private void FireAddSlotSendt(long slotId, DateTime time, int durationMinutes, string resourceId, string eksternId)
            {
                if (OnAddSlotSendt != null) OnAddSlotSendt(slotId.ToString(), time.ToCustomString(), durationMinutes, resourceId, eksternId);
            }

            private void FireFeil(string message, string eksternId)
            {
                if (OnFeil != null) OnFeil(message, eksternId);
            }

            /// <summary>Each call runs on its own thread: what it throws there reaches OnFeil, as the catch around its start intends.</summary>
            private ThreadStart MedFeilHandtering(ThreadStart kall, string eksternId)
            {
                return delegate { try { kall(); } catch (Exception ex) { FireFeil(ex.Message, eksternId); } };
            }
            #endregion

            #region Metoder i grensesnittet (Interface)

            public string ModulVersjon()
            {
                Assembly assembly = Assembly.GetExecutingAssembly();
                AssemblyName name = assembly.GetName();
                return name.Version.ToString();
            }

            public void DeleteSlot(string uid, string pwd, string serverAdress, string slotId, string eksternId)
            {
                ComObject _co = new ComObject();
                _co.Uid = uid;
                _co.Pwd = pwd;
                _co.ServerAdress = serverAdress;

                long id = 0;
                long.TryParse(slotId, out id);

                DeleteSlotByIdRequestBody inMessage = new DeleteSlotByIdRequestBody();
                inMessage.uid = uid;
                inMessage.pwd = pwd;
                inMessage.identifier = id;

                try
                {
                    DeleteSlot _deleteSlot = new DeleteSlot(_co);
                    _deleteSlot.EksternId = eksternId;
                    _deleteSlot.InMessage = inMessage;
                    _deleteSlot.OnSlotDeleted += new DeleteSlot.SlotDeleted(FireSlotDeleted);
                    _deleteSlot.OnFeil += new DeleteSlot.Feil(FireFeil);
                    Thread _thread = new Thread(MedFeilHandtering(_deleteSlot.ExecuteThread, eksternId));
                    _thread.Start();
                }
                catch (Exception ex)
                {
                    FireFeil(ex.Message, eksternId);
                }
            }

            public void GetResources(string uid, string pwd, string serverAdress)
            {
                ComObject _co = new ComObject();
                _co.Uid = uid;
                _co.Pwd = pwd;
                _co.ServerAdress = serverAdress;

                try
                {
                    Resources _resources = new Resources(_co);
                    _resources.OnResourcesRecieved += new Resources.ResourcesRecieved(FireResourcesRecieved);
                    _resources.OnFeil += new Resources.Feil(FireFeil);
                    Thread _thread = new Thread(MedFeilHandtering(_resources.ExecuteThread, ""));
                    _thread.Start();
                }
                catch (Exception ex)
                {
                    FireFeil(ex.Message, "");
                }
            }

            public void GetNewBookings(string uid, string pwd, string serverAdress)
            {
                ComObject _co = new ComObject();
                _co.Uid = uid;
                _co.Pwd = pwd;
                _co.ServerAdress = serverAdress;

                try
                {
                    GetNewBookings _newBookings = new GetNewBookings(_co);
                    _newBookings.useTimeperiode = false;
                    _newBookings.useResourceID = false;
                    _newBookings.OnNewBooking += new GetNewBookings.NewBooking(FireNewBooking);
                    _newBookings.OnFeil += new GetNewBookings.Feil(FireFeil);
                    Thread _thread = new Thread(MedFeilHandtering(_newBookings.Execute, ""));
                    _thread.Start();
                }
                catch (Exception ex)
                {
                    FireFeil(ex.Message, "");
                }
            }

            public void GetBookings(string uid, string pwd, string serverAdress, string ddMMyyyyHHmmFromDate, string ddMMyyyyHHmmToDate)
            {
                ComObject _co = new ComObject();
                _co.Uid = uid;
                _co.Pwd = pwd;
                _co.ServerAdress = serverAdress;

                try
                {
                    GetNewBookings _newBookings = new GetNewBookings(_co);
                    _newBookings.fromDate = ddMMyyyyHHmmFromDate.ToDateTime();
                    _newBookings.toDate = ddMMyyyyHHmmToDate.ToDateTime();
                    _newBookings.useTimeperiode = true;
                    _newBookings.useResourceID = false;
                    _newBookings.OnNewBooking += new GetNewBookings.NewBooking(FireNewBooking);
                    _newBookings.OnFeil += new GetNewBookings.Feil(FireFeil);
                    Thread _thread = new Thread(MedFeilHandtering(_newBookings.Execute, ""));
                    _thread.Start();
                }
                catch (Exception ex)
                {
                    FireFeil(ex.Message, "");
                }
            }

            public void GetBookingsByResource(string uid, string pwd, string serverAdress, string ddMMyyyyHHmmFromDate, string ddMMyyyyHHmmToDate, string resourceId)
            {
                ComObject _co = new ComObject();
                _co.Uid = uid;
                _co.Pwd = pwd;
                _co.ServerAdress = serverAdress;
                
                try
                {
                    GetNewBookings _newBookings = new GetNewBookings(_co);
                    _newBookings.fromDate = ddMMyyyyHHmmFromDate.ToDateTime();
                    _newBookings.toDate = ddMMyyyyHHmmToDate.ToDateTime();
                    _newBookings.useTimeperiode = true;
                    _newBookings.ResourceID = resourceId;
                    _newBookings.useResourceID = true;
                    _newBookings.OnNewBooking += new GetNewBookings.NewBooking(FireNewBooking);
                    _newBookings.OnFeil += new GetNewBookings.Feil(FireFeil);
                    Thread _thread = new Thread(MedFeilHandtering(_newBookings.Execute, ""));
                    _thread.Start();
                }
                catch (Exception ex)
                {
                    FireFeil(ex.Message, "");
                }
            }

            public void GetNewCancellations(string uid, string pwd, string serverAdress)
            {
                ComObject _co = new ComObject();
                _co.Uid = uid;
                _co.Pwd = pwd;
                _co.ServerAdress = serverAdress;

                try
                {
                    GetNewCancellations _newCancellations = new GetNewCancellations(_co);
                    _newCancellations.useTimeperiode = false;
                    _newCancellations.useResourceID = false;
                    _newCancellations.OnNewCancellation += new GetNewCancellations.NewCancellation(FireNewCancellation);
                    _newCancellations.OnFeil += new GetNewCancellations.Feil(FireFeil);
                    Thread _thread = new Thread(MedFeilHandtering(_newCancellations.Execute, ""));
                    _thread.Start();
                }
                catch (Exception ex)
                {
                    FireFeil(ex.Message, "");
                }
            }

            public void GetCancellations(string uid, string pwd, string serverAdress, string ddMMyyyyHHmmFromDate, string ddMMyyyyHHmmToDate)
            {
                ComObject _co = new ComObject();
                _co.Uid = uid;
                _co.Pwd = pwd;
                _co.ServerAdress = serverAdress;
                
                try
                {
                    GetNewCancellations _newCancellations = new GetNewCancellations(_co);
                    _newCancellations.fromDate = ddMMyyyyHHmmFromDate.ToDateTime();
                    _newCancellations.toDate = ddMMyyyyHHmmToDate.ToDateTime();
                    _newCancellations.useTimeperiode = true;
                    _newCancellations.useResourceID = false;
                    _newCancellations.OnNewCancellation += new GetNewCancellations.NewCancellation(FireNewCancellation);
                    _newCancellations.OnFeil += new GetNewCancellations.Feil(FireFeil);
                    Thread _thread = new Thread(MedFeilHandtering(_newCancellations.Execute, ""));
                    _thread.Start();
                }
                catch (Exception ex)
                {
                    FireFeil(ex.Message, "");
                }
            }

            public void GetCancellationsByResource(string uid, string pwd, string serverAdress, string ddMMyyyyHHmmFromDate, string ddMMyyyyHHmmToDate, string resourceId)
            {
                ComObject _co = new ComObject();
                _co.Uid = uid;
                _co.Pwd = pwd;
                _co.ServerAdress = serverAdress;

                try
                {
                    GetNewCancellations _newCancellations = new GetNewCancellations(_co);
                    _newCancellations.fromDate = ddMMyyyyHHmmFromDate.ToDateTime();
                    _newCancellations.toDate = ddMMyyyyHHmmToDate.ToDateTime();
                    _newCancellations.useTimeperiode = true;
                    _newCancellations.useResourceID = true;
                    _newCancellations.ResourceID = resourceId;
                    _newCancellations.OnNewCancellation += new GetNewCancellations.NewCancellation(FireNewCancellation);
                    _newCancellations.OnFeil += new GetNewCancellations.Feil(FireFeil);
                    Thread _thread = new Thread(MedFeilHandtering(_newCancellations.Execute, ""));
                    _thread.Start();
                }
                catch (Exception ex)
                {
                    FireFeil(ex.Message, "");
                }
            }

            public void AddSlot(string uid, string pwd, string serverAdress, string ddMMyyyyHHmmTime, int durationMinutes, string restrictions, string resourceId, string eksternId)
            {
                try
                {
                    long.Parse(resourceId);

                    ComObject _co = new ComObject();
                    _co.Uid = uid;
                    _co.Pwd = pwd;
                    _co.ServerAdress = serverAdress;                

                    long id = 0;
                    long.TryParse(resourceId, out id);

                    AddSlotRequestBody inMessage = new AddSlotRequestBody();
                    inMessage.uid = uid;
                    inMessage.pwd = pwd;
                    inMessage.durationMinutes = (uint)durationMinutes;
                    inMessage.restrictions = restrictions;
                    inMessage.time = ddMMyyyyHHmmTime.ToDateTime();
                    inMessage.resourceId = id;
                    AddSlot _addSlot = new AddSlot(_co);
                    _addSlot.InMessage = inMessage;
                    _addSlot.EksternId = eksternId;
                    _addSlot.OnAddSlotSendt += new AddSlot.AddSlotSendt(FireAddSlotSendt);
                    _addSlot.OnFeil += new AddSlot.Feil(FireFeil);
                    Thread _thread = new Thread(MedFeilHandtering(_addSlot.ExecuteThread, eksternId));
                    _thread.Start();
                }
                catch (Exception ex)
                {
                    FireFeil(ex.Message, eksternId);
                }
            }

            public string GiveAppTheFocus(string processName)
            {
                return QuaneRen.Utilities.Application.Focus.GiveAppTheFocus(processName);
            }

            public string GiveSpecifiedAppTheFocus(int processID)
            {
                return QuaneRen.Utilities.Application.Focus.GiveSpecifiedAppTheFocus(processID);
            }

            #endregion

            #region Delegates

            [System.Runtime.InteropServices.ComVisible(false)]
            public delegate void AddSlotSendt(string slotId, string ddMMyyyyHHmmTime, int durationMinutes, string resourceId, string eksternId);

            [System.Runtime.InteropServices.ComVisible(false)]
            public delegate void Feil(string status, string eksternId);

            [System.Runtime.InteropServices.ComVisible(false)]
            public delegate void NewBooking(
            string slotID,
            string resourceID,
            string ddMMyyyyHHmmTime,
            int durationMinutes,
            string bookingNumber,
            string ddMMyyyyHHmmBookedDate,
            string companyName,
            string information,
            string excessAmount,
            string patientAddress,
            string patientEmail,
            string patientInformation,
            string patientInjuryNumber,
            string patientInsuranceNumber,
            string patientName,
            string patientPhone,
            string patientSocialSecurityNumber,
            string patientSymptom,
            string paymentInformation,
            string insuranceInstructionMessage,
            string insuranceInstructionName);

            [System.Runtime.InteropServices.ComVisible(false)]
            public delegate void NewCancellation(
                string slotID, 
                string resourceID,
               string ddMMyyyyHHmmTime,
               int durationMinutes, 
               string bookingNumber, 
               string companyName,
               string information, 
               string reason, 
               string ddMMyyyyHHmmCancelledDate);

            [System.Runtime.InteropServices.ComVisible(false)]
            public delegate void ResourcesRecieved(string resources);

            [System.Runtime.InteropServices.ComVisible(false)]
            public delegate void SlotDeleted(string slotId, string eksternId);
            #endregion
        }

        #endregion

        [Guid(EntryComClass.InterfaceId)]
        public interface IEntry
        {
            #region Diverse

            string ModulVersjon();
            string GiveAppTheFocus(string processName);
            string GiveSpecifiedAppTheFocus(int processID);

            #endregion

            void GetResources(string uid, string pwd, string serverAdress);
            void GetNewBookings(string uid, string pwd, string serverAdress);
            void GetBookings(string uid, string pwd, string serverAdress, string ddMMyyyyHHmmFromDate, string ddMMyyyyHHmmToDate);
            void GetBookingsByResource(string uid, string pwd, string serverAdress, string ddMMyyyyHHmmFromDate, string ddMMyyyyHHmmToDate, string resourceId);
            void GetNewCancellations(string uid, string pwd, string serverAdress);
            void GetCancellations(string uid, string pwd, string serverAdress, string ddMMyyyyHHmmFromDate, string ddMMyyyyHHmmToDate);
            void GetCancellationsByResource(string uid, string pwd, string serverAdress, string ddMMyyyyHHmmFromDate, string ddMMyyyyHHmmToDate, string resourceId);
            void AddSlot(string uid, string pwd, string serverAdress, string ddMMyyyyHHmmTime, int durationMinutes, string restrictions, string resourceId, string eksternId);
            void DeleteSlot(string uid, string pwd, string serverAdress, string slotId, string eksternId);
        }

        #region Events
        
        // This interface defines the events the COM client can sink.

        [GuidAttribute(EntryComClass.EventsId),
        InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
        public interface IEventsEntry
        {
            void OnSlotDeleted(string slotId, string eksternId);
            void OnResourcesRecieved(string resources);
            void OnNewBooking(
                        string slotID,
                        string resourceID,
                        string ddMMyyyyHHmmTime,
                        int durationMinutes,
                        string bookingNumber,
                        string ddMMyyyyHHmmBookedDate,
                        string companyName,
                        string information,
                        string excessAmount,
                        string patientAddress,
                        string patientEmail,
                        string patientInformation,
                        string patientInjuryNumber,
                        string patientInsuranceNumber,
                        string patientName,
                        string patientPhone,
                        string patientSocialSecurityNumber,
                        string patientSymptom,
                        string paymentInformation,
                        string insuranceInstructionMessage,
                        string insuranceInstructionName);
            void OnNewCancellation(
               string slotID,
               string resourceID,
                string ddMMyyyyHHmmTime,
               int durationMinutes,
               string bookingNumber,
               string companyName,
               string information,
               string reason,
               string ddMMyyyyHHmmCancelledDate);

            void OnAddSlotSendt(string slotId, string ddMMyyyyHHmmTime, int durationMinutes, string resourceId, string eksternId);
            void OnFeil(string status, string eksternId);
        }
        #endregion
    }
}
