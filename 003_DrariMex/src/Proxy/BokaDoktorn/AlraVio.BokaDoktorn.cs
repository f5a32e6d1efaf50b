namespace DrariMex.Proxy.BokaDoktorn {
    using System.Runtime.Serialization;
    using System;
    
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal class GetNewCancellationsResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public CancelledBookingTransfer[] GetNewCancellationsResult;
        
        public GetNewCancellationsResponseBody() {
        }
        
        public GetNewCancellationsResponseBody(CancelledBookingTransfer[] GetNewCancellationsResult) {
            this.GetNewCancellationsResult = GetNewCancellationsResult;
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="TimePeriodOption", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    internal enum TimePeriodOption : int {
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        BookingOrCancellationDate = 0,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        SlotDate = 1,
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", ConfigurationName="Proxy.BokaDoktorn.SurgeryServicesSoap")]
    internal interface SurgeryServicesSoap {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://services.bokadoktorn.se/SurgeryServices/v2/GetBookingByBookingNumber", ReplyAction="*")]
        GetBookingByBookingNumberResponse GetBookingByBookingNumber(GetBookingByBookingNumberRequest request);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://services.bokadoktorn.se/SurgeryServices/v2/GetBookingsByTimePeriod", ReplyAction="*")]
        GetBookingsByTimePeriodResponse GetBookingsByTimePeriod(GetBookingsByTimePeriodRequest request);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://services.bokadoktorn.se/SurgeryServices/v2/GetBookingsByTimePeriodAndResource", ReplyAction="*")]
        GetBookingsByTimePeriodAndResourceResponse GetBookingsByTimePeriodAndResource(GetBookingsByTimePeriodAndResourceRequest request);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://services.bokadoktorn.se/SurgeryServices/v2/GetCancellationsByTimePeriod", ReplyAction="*")]
        GetCancellationsByTimePeriodResponse GetCancellationsByTimePeriod(GetCancellationsByTimePeriodRequest request);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://services.bokadoktorn.se/SurgeryServices/v2/GetCancellationsByResourceAndTimePeriod" +
            "", ReplyAction="*")]
        GetCancellationsByResourceAndTimePeriodResponse GetCancellationsByResourceAndTimePeriod(GetCancellationsByResourceAndTimePeriodRequest request);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://services.bokadoktorn.se/SurgeryServices/v2/AddSlotWithCollisionStrategy", ReplyAction="*")]
        AddSlotWithCollisionStrategyResponse AddSlotWithCollisionStrategy(AddSlotWithCollisionStrategyRequest request);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://services.bokadoktorn.se/SurgeryServices/v2/AddSlotWithDefaultRestrictions", ReplyAction="*")]
        AddSlotWithDefaultRestrictionsResponse AddSlotWithDefaultRestrictions(AddSlotWithDefaultRestrictionsRequest request);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://services.bokadoktorn.se/SurgeryServices/v2/AddSlotWithCollisionStrategyAndDefaul" +
            "tRestrictions", ReplyAction="*")]
        AddSlotWithCollisionStrategyAndDefaultRestrictionsResponse AddSlotWithCollisionStrategyAndDefaultRestrictions(AddSlotWithCollisionStrategyAndDefaultRestrictionsRequest request);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://services.bokadoktorn.se/SurgeryServices/v2/GetCollisions", ReplyAction="*")]
        GetCollisionsResponse GetCollisions(GetCollisionsRequest request);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://services.bokadoktorn.se/SurgeryServices/v2/GetCollisionsBySlotId", ReplyAction="*")]
        GetCollisionsBySlotIdResponse GetCollisionsBySlotId(GetCollisionsBySlotIdRequest request);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://services.bokadoktorn.se/SurgeryServices/v2/AddSlot", ReplyAction="*")]
        AddSlotResponse AddSlot(AddSlotRequest request);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://services.bokadoktorn.se/SurgeryServices/v2/DeleteSlotByTimeAndResource", ReplyAction="*")]
        DeleteSlotByTimeAndResourceResponse DeleteSlotByTimeAndResource(DeleteSlotByTimeAndResourceRequest request);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://services.bokadoktorn.se/SurgeryServices/v2/DeleteSlotById", ReplyAction="*")]
        DeleteSlotByIdResponse DeleteSlotById(DeleteSlotByIdRequest request);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://services.bokadoktorn.se/SurgeryServices/v2/GetResources", ReplyAction="*")]
        GetResourcesResponse GetResources(GetResourcesRequest request);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://services.bokadoktorn.se/SurgeryServices/v2/GetFile", ReplyAction="*")]
        GetFileResponse GetFile(GetFileRequest request);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://services.bokadoktorn.se/SurgeryServices/v2/GetNewBookings", ReplyAction="*")]
        GetNewBookingsResponse GetNewBookings(GetNewBookingsRequest request);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://services.bokadoktorn.se/SurgeryServices/v2/GetNewCancellations", ReplyAction="*")]
        GetNewCancellationsResponse GetNewCancellations(GetNewCancellationsRequest request);
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    internal class SurgeryServicesSoapClient : System.ServiceModel.ClientBase<SurgeryServicesSoap>, SurgeryServicesSoap {
        
        public SurgeryServicesSoapClient() {
        }
        
        public SurgeryServicesSoapClient(string endpointConfigurationName) : 
                base(endpointConfigurationName) {
        }
        
        public SurgeryServicesSoapClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public SurgeryServicesSoapClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public SurgeryServicesSoapClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        GetBookingByBookingNumberResponse SurgeryServicesSoap.GetBookingByBookingNumber(GetBookingByBookingNumberRequest request) {
            return base.Channel.GetBookingByBookingNumber(request);
        }
        
        public BookingTransfer GetBookingByBookingNumber(string uid, string pwd, string bookingNumber) {
            GetBookingByBookingNumberRequest inValue = new GetBookingByBookingNumberRequest();
            inValue.Body = new GetBookingByBookingNumberRequestBody();
            inValue.Body.uid = uid;
            inValue.Body.pwd = pwd;
            inValue.Body.bookingNumber = bookingNumber;
            GetBookingByBookingNumberResponse retVal = ((SurgeryServicesSoap)(this)).GetBookingByBookingNumber(inValue);
            return retVal.Body.GetBookingByBookingNumberResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        GetBookingsByTimePeriodResponse SurgeryServicesSoap.GetBookingsByTimePeriod(GetBookingsByTimePeriodRequest request) {
            return base.Channel.GetBookingsByTimePeriod(request);
        }
        
        public BookingTransfer[] GetBookingsByTimePeriod(string uid, string pwd, TimePeriodOption timePeriodOption, System.DateTime fromDate, System.DateTime toDate) {
            GetBookingsByTimePeriodRequest inValue = new GetBookingsByTimePeriodRequest();
            inValue.Body = new GetBookingsByTimePeriodRequestBody();
            inValue.Body.uid = uid;
            inValue.Body.pwd = pwd;
            inValue.Body.timePeriodOption = timePeriodOption;
            inValue.Body.fromDate = fromDate;
            inValue.Body.toDate = toDate;
            GetBookingsByTimePeriodResponse retVal = ((SurgeryServicesSoap)(this)).GetBookingsByTimePeriod(inValue);
            return retVal.Body.GetBookingsByTimePeriodResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        GetBookingsByTimePeriodAndResourceResponse SurgeryServicesSoap.GetBookingsByTimePeriodAndResource(GetBookingsByTimePeriodAndResourceRequest request) {
            return base.Channel.GetBookingsByTimePeriodAndResource(request);
        }
        
        public BookingTransfer[] GetBookingsByTimePeriodAndResource(string uid, string pwd, TimePeriodOption timePeriodOption, System.DateTime fromDate, System.DateTime toDate, long resourceId) {
            GetBookingsByTimePeriodAndResourceRequest inValue = new GetBookingsByTimePeriodAndResourceRequest();
            inValue.Body = new GetBookingsByTimePeriodAndResourceRequestBody();
            inValue.Body.uid = uid;
            inValue.Body.pwd = pwd;
            inValue.Body.timePeriodOption = timePeriodOption;
            inValue.Body.fromDate = fromDate;
            inValue.Body.toDate = toDate;
            inValue.Body.resourceId = resourceId;
            GetBookingsByTimePeriodAndResourceResponse retVal = ((SurgeryServicesSoap)(this)).GetBookingsByTimePeriodAndResource(inValue);
            return retVal.Body.GetBookingsByTimePeriodAndResourceResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        GetCancellationsByTimePeriodResponse SurgeryServicesSoap.GetCancellationsByTimePeriod(GetCancellationsByTimePeriodRequest request) {
            return base.Channel.GetCancellationsByTimePeriod(request);
        }
        
        public CancelledBookingTransfer[] GetCancellationsByTimePeriod(string uid, string pwd, TimePeriodOption timePeriodOption, System.DateTime fromDate, System.DateTime toDate) {
            GetCancellationsByTimePeriodRequest inValue = new GetCancellationsByTimePeriodRequest();
            inValue.Body = new GetCancellationsByTimePeriodRequestBody();
            inValue.Body.uid = uid;
            inValue.Body.pwd = pwd;
            inValue.Body.timePeriodOption = timePeriodOption;
            inValue.Body.fromDate = fromDate;
            inValue.Body.toDate = toDate;
            GetCancellationsByTimePeriodResponse retVal = ((SurgeryServicesSoap)(this)).GetCancellationsByTimePeriod(inValue);
            return retVal.Body.GetCancellationsByTimePeriodResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        GetCancellationsByResourceAndTimePeriodResponse SurgeryServicesSoap.GetCancellationsByResourceAndTimePeriod(GetCancellationsByResourceAndTimePeriodRequest request) {
            return base.Channel.GetCancellationsByResourceAndTimePeriod(request);
        }
        
        public CancelledBookingTransfer[] GetCancellationsByResourceAndTimePeriod(string uid, string pwd, TimePeriodOption timePeriodOption, System.DateTime fromDate, System.DateTime toDate, long resourceId) {
            GetCancellationsByResourceAndTimePeriodRequest inValue = new GetCancellationsByResourceAndTimePeriodRequest();
            inValue.Body = new GetCancellationsByResourceAndTimePeriodRequestBody();
            inValue.Body.uid = uid;
            inValue.Body.pwd = pwd;
            inValue.Body.timePeriodOption = timePeriodOption;
            inValue.Body.fromDate = fromDate;
            inValue.Body.toDate = toDate;
            inValue.Body.resourceId = resourceId;
            GetCancellationsByResourceAndTimePeriodResponse retVal = ((SurgeryServicesSoap)(this)).GetCancellationsByResourceAndTimePeriod(inValue);
            return retVal.Body.GetCancellationsByResourceAndTimePeriodResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        AddSlotWithCollisionStrategyResponse SurgeryServicesSoap.AddSlotWithCollisionStrategy(AddSlotWithCollisionStrategyRequest request) {
            return base.Channel.AddSlotWithCollisionStrategy(request);
        }
        
        public long AddSlotWithCollisionStrategy(string uid, string pwd, System.DateTime time, uint durationMinutes, string restrictions, long resourceId, bool allowCollisions) {
            AddSlotWithCollisionStrategyRequest inValue = new AddSlotWithCollisionStrategyRequest();
            inValue.Body = new AddSlotWithCollisionStrategyRequestBody();
            inValue.Body.uid = uid;
            inValue.Body.pwd = pwd;
            inValue.Body.time = time;
            inValue.Body.durationMinutes = durationMinutes;
            inValue.Body.restrictions = restrictions;
            inValue.Body.resourceId = resourceId;
            inValue.Body.allowCollisions = allowCollisions;
            AddSlotWithCollisionStrategyResponse retVal = ((SurgeryServicesSoap)(this)).AddSlotWithCollisionStrategy(inValue);
            return retVal.Body.AddSlotWithCollisionStrategyResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        AddSlotWithDefaultRestrictionsResponse SurgeryServicesSoap.AddSlotWithDefaultRestrictions(AddSlotWithDefaultRestrictionsRequest request) {
            return base.Channel.AddSlotWithDefaultRestrictions(request);
        }
        
        public long AddSlotWithDefaultRestrictions(string uid, string pwd, System.DateTime time, uint durationMinutes, long resourceId) {
            AddSlotWithDefaultRestrictionsRequest inValue = new AddSlotWithDefaultRestrictionsRequest();
            inValue.Body = new AddSlotWithDefaultRestrictionsRequestBody();
            inValue.Body.uid = uid;
            inValue.Body.pwd = pwd;
            inValue.Body.time = time;
            inValue.Body.durationMinutes = durationMinutes;
            inValue.Body.resourceId = resourceId;
            AddSlotWithDefaultRestrictionsResponse retVal = ((SurgeryServicesSoap)(this)).AddSlotWithDefaultRestrictions(inValue);
            return retVal.Body.AddSlotWithDefaultRestrictionsResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        AddSlotWithCollisionStrategyAndDefaultRestrictionsResponse SurgeryServicesSoap.AddSlotWithCollisionStrategyAndDefaultRestrictions(AddSlotWithCollisionStrategyAndDefaultRestrictionsRequest request) {
            return base.Channel.AddSlotWithCollisionStrategyAndDefaultRestrictions(request);
        }
        
        public long AddSlotWithCollisionStrategyAndDefaultRestrictions(string uid, string pwd, System.DateTime time, uint durationMinutes, long resourceId, bool allowCollisions) {
            AddSlotWithCollisionStrategyAndDefaultRestrictionsRequest inValue = new AddSlotWithCollisionStrategyAndDefaultRestrictionsRequest();
            inValue.Body = new AddSlotWithCollisionStrategyAndDefaultRestrictionsRequestBody();
            inValue.Body.uid = uid;
            inValue.Body.pwd = pwd;
            inValue.Body.time = time;
            inValue.Body.durationMinutes = durationMinutes;
            inValue.Body.resourceId = resourceId;
            inValue.Body.allowCollisions = allowCollisions;
            AddSlotWithCollisionStrategyAndDefaultRestrictionsResponse retVal = ((SurgeryServicesSoap)(this)).AddSlotWithCollisionStrategyAndDefaultRestrictions(inValue);
            return retVal.Body.AddSlotWithCollisionStrategyAndDefaultRestrictionsResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        GetCollisionsResponse SurgeryServicesSoap.GetCollisions(GetCollisionsRequest request) {
            return base.Channel.GetCollisions(request);
        }
        
        public SlotTransfer[] GetCollisions(string uid, string pwd, System.DateTime time, uint durationMinutes, long resourceId) {
            GetCollisionsRequest inValue = new GetCollisionsRequest();
            inValue.Body = new GetCollisionsRequestBody();
            inValue.Body.uid = uid;
            inValue.Body.pwd = pwd;
            inValue.Body.time = time;
            inValue.Body.durationMinutes = durationMinutes;
            inValue.Body.resourceId = resourceId;
            GetCollisionsResponse retVal = ((SurgeryServicesSoap)(this)).GetCollisions(inValue);
            return retVal.Body.GetCollisionsResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        GetCollisionsBySlotIdResponse SurgeryServicesSoap.GetCollisionsBySlotId(GetCollisionsBySlotIdRequest request) {
            return base.Channel.GetCollisionsBySlotId(request);
        }
        
        public SlotTransfer[] GetCollisionsBySlotId(string uid, string pwd, long slotId) {
            GetCollisionsBySlotIdRequest inValue = new GetCollisionsBySlotIdRequest();
            inValue.Body = new GetCollisionsBySlotIdRequestBody();
            inValue.Body.uid = uid;
            inValue.Body.pwd = pwd;
            inValue.Body.slotId = slotId;
            GetCollisionsBySlotIdResponse retVal = ((SurgeryServicesSoap)(this)).GetCollisionsBySlotId(inValue);
            return retVal.Body.GetCollisionsBySlotIdResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        AddSlotResponse SurgeryServicesSoap.AddSlot(AddSlotRequest request) {
            return base.Channel.AddSlot(request);
        }
        
        public long AddSlot(string uid, string pwd, System.DateTime time, uint durationMinutes, string restrictions, long resourceId) {
            AddSlotRequest inValue = new AddSlotRequest();
            inValue.Body = new AddSlotRequestBody();
            inValue.Body.uid = uid;
            inValue.Body.pwd = pwd;
            inValue.Body.time = time;
            inValue.Body.durationMinutes = durationMinutes;
            inValue.Body.restrictions = restrictions;
            inValue.Body.resourceId = resourceId;
            AddSlotResponse retVal = ((SurgeryServicesSoap)(this)).AddSlot(inValue);
            return retVal.Body.AddSlotResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        DeleteSlotByTimeAndResourceResponse SurgeryServicesSoap.DeleteSlotByTimeAndResource(DeleteSlotByTimeAndResourceRequest request) {
            return base.Channel.DeleteSlotByTimeAndResource(request);
        }
        
        public long DeleteSlotByTimeAndResource(string uid, string pwd, System.DateTime time, long resourceId) {
            DeleteSlotByTimeAndResourceRequest inValue = new DeleteSlotByTimeAndResourceRequest();
            inValue.Body = new DeleteSlotByTimeAndResourceRequestBody();
            inValue.Body.uid = uid;
            inValue.Body.pwd = pwd;
            inValue.Body.time = time;
            inValue.Body.resourceId = resourceId;
            DeleteSlotByTimeAndResourceResponse retVal = ((SurgeryServicesSoap)(this)).DeleteSlotByTimeAndResource(inValue);
            return retVal.Body.DeleteSlotByTimeAndResourceResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        DeleteSlotByIdResponse SurgeryServicesSoap.DeleteSlotById(DeleteSlotByIdRequest request) {
            return base.Channel.DeleteSlotById(request);
        }
        
        public long DeleteSlotById(string uid, string pwd, long identifier) {
            DeleteSlotByIdRequest inValue = new DeleteSlotByIdRequest();
            inValue.Body = new DeleteSlotByIdRequestBody();
            inValue.Body.uid = uid;
            inValue.Body.pwd = pwd;
            inValue.Body.identifier = identifier;
            DeleteSlotByIdResponse retVal = ((SurgeryServicesSoap)(this)).DeleteSlotById(inValue);
            return retVal.Body.DeleteSlotByIdResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        GetResourcesResponse SurgeryServicesSoap.GetResources(GetResourcesRequest request) {
            return base.Channel.GetResources(request);
        }
        
        public ResourceTransfer[] GetResources(string uid, string pwd) {
            GetResourcesRequest inValue = new GetResourcesRequest();
            inValue.Body = new GetResourcesRequestBody();
            inValue.Body.uid = uid;
            inValue.Body.pwd = pwd;
            GetResourcesResponse retVal = ((SurgeryServicesSoap)(this)).GetResources(inValue);
            return retVal.Body.GetResourcesResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        GetFileResponse SurgeryServicesSoap.GetFile(GetFileRequest request) {
            return base.Channel.GetFile(request);
        }
        
        public byte[] GetFile(string uid, string pwd, long id) {
            GetFileRequest inValue = new GetFileRequest();
            inValue.Body = new GetFileRequestBody();
            inValue.Body.uid = uid;
            inValue.Body.pwd = pwd;
            inValue.Body.id = id;
            GetFileResponse retVal = ((SurgeryServicesSoap)(this)).GetFile(inValue);
            return retVal.Body.GetFileResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        GetNewBookingsResponse SurgeryServicesSoap.GetNewBookings(GetNewBookingsRequest request) {
            return base.Channel.GetNewBookings(request);
        }
        
        public BookingTransfer[] GetNewBookings(string uid, string pwd) {
            GetNewBookingsRequest inValue = new GetNewBookingsRequest();
            inValue.Body = new GetNewBookingsRequestBody();
            inValue.Body.uid = uid;
            inValue.Body.pwd = pwd;
            GetNewBookingsResponse retVal = ((SurgeryServicesSoap)(this)).GetNewBookings(inValue);
            return retVal.Body.GetNewBookingsResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        GetNewCancellationsResponse SurgeryServicesSoap.GetNewCancellations(GetNewCancellationsRequest request) {
            return base.Channel.GetNewCancellations(request);
        }
        
        public CancelledBookingTransfer[] GetNewCancellations(string uid, string pwd) {
            GetNewCancellationsRequest inValue = new GetNewCancellationsRequest();
            inValue.Body = new GetNewCancellationsRequestBody();
            inValue.Body.uid = uid;
            inValue.Body.pwd = pwd;
            GetNewCancellationsResponse retVal = ((SurgeryServicesSoap)(this)).GetNewCancellations(inValue);
            return retVal.Body.GetNewCancellationsResult;
        }
    }
}
