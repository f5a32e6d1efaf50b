namespace DrariMex.Proxy.BokaDoktorn {
    
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class GetBookingByBookingNumberRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetBookingByBookingNumber", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public GetBookingByBookingNumberRequestBody Body;
        
        public GetBookingByBookingNumberRequest() {
        }
        
        public GetBookingByBookingNumberRequest(GetBookingByBookingNumberRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class GetBookingByBookingNumberRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public string uid;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string pwd;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public string bookingNumber;
        
        public GetBookingByBookingNumberRequestBody() {
        }
        
        public GetBookingByBookingNumberRequestBody(string uid, string pwd, string bookingNumber) {
            this.uid = uid;
            this.pwd = pwd;
            this.bookingNumber = bookingNumber;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class GetBookingByBookingNumberResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetBookingByBookingNumberResponse", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public GetBookingByBookingNumberResponseBody Body;
        
        public GetBookingByBookingNumberResponse() {
        }
        
        public GetBookingByBookingNumberResponse(GetBookingByBookingNumberResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class GetBookingByBookingNumberResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public BookingTransfer GetBookingByBookingNumberResult;
        
        public GetBookingByBookingNumberResponseBody() {
        }
        
        public GetBookingByBookingNumberResponseBody(BookingTransfer GetBookingByBookingNumberResult) {
            this.GetBookingByBookingNumberResult = GetBookingByBookingNumberResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class GetBookingsByTimePeriodRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetBookingsByTimePeriod", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public GetBookingsByTimePeriodRequestBody Body;
        
        public GetBookingsByTimePeriodRequest() {
        }
        
        public GetBookingsByTimePeriodRequest(GetBookingsByTimePeriodRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class GetBookingsByTimePeriodRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public string uid;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string pwd;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=2)]
        public TimePeriodOption timePeriodOption;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=3)]
        public System.DateTime fromDate;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=4)]
        public System.DateTime toDate;
        
        public GetBookingsByTimePeriodRequestBody() {
        }
        
        public GetBookingsByTimePeriodRequestBody(string uid, string pwd, TimePeriodOption timePeriodOption, System.DateTime fromDate, System.DateTime toDate) {
            this.uid = uid;
            this.pwd = pwd;
            this.timePeriodOption = timePeriodOption;
            this.fromDate = fromDate;
            this.toDate = toDate;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class GetBookingsByTimePeriodResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetBookingsByTimePeriodResponse", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public GetBookingsByTimePeriodResponseBody Body;
        
        public GetBookingsByTimePeriodResponse() {
        }
        
        public GetBookingsByTimePeriodResponse(GetBookingsByTimePeriodResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class GetBookingsByTimePeriodResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public BookingTransfer[] GetBookingsByTimePeriodResult;
        
        public GetBookingsByTimePeriodResponseBody() {
        }
        
        public GetBookingsByTimePeriodResponseBody(BookingTransfer[] GetBookingsByTimePeriodResult) {
            this.GetBookingsByTimePeriodResult = GetBookingsByTimePeriodResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class GetBookingsByTimePeriodAndResourceRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetBookingsByTimePeriodAndResource", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public GetBookingsByTimePeriodAndResourceRequestBody Body;
        
        public GetBookingsByTimePeriodAndResourceRequest() {
        }
        
        public GetBookingsByTimePeriodAndResourceRequest(GetBookingsByTimePeriodAndResourceRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class GetBookingsByTimePeriodAndResourceRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public string uid;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string pwd;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=2)]
        public TimePeriodOption timePeriodOption;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=3)]
        public System.DateTime fromDate;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=4)]
        public System.DateTime toDate;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=5)]
        public long resourceId;
        
        public GetBookingsByTimePeriodAndResourceRequestBody() {
        }
        
        public GetBookingsByTimePeriodAndResourceRequestBody(string uid, string pwd, TimePeriodOption timePeriodOption, System.DateTime fromDate, System.DateTime toDate, long resourceId) {
            this.uid = uid;
            this.pwd = pwd;
            this.timePeriodOption = timePeriodOption;
            this.fromDate = fromDate;
            this.toDate = toDate;
            this.resourceId = resourceId;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class GetBookingsByTimePeriodAndResourceResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetBookingsByTimePeriodAndResourceResponse", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public GetBookingsByTimePeriodAndResourceResponseBody Body;
        
        public GetBookingsByTimePeriodAndResourceResponse() {
        }
        
        public GetBookingsByTimePeriodAndResourceResponse(GetBookingsByTimePeriodAndResourceResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class GetBookingsByTimePeriodAndResourceResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public BookingTransfer[] GetBookingsByTimePeriodAndResourceResult;
        
        public GetBookingsByTimePeriodAndResourceResponseBody() {
        }
        
        public GetBookingsByTimePeriodAndResourceResponseBody(BookingTransfer[] GetBookingsByTimePeriodAndResourceResult) {
            this.GetBookingsByTimePeriodAndResourceResult = GetBookingsByTimePeriodAndResourceResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class GetCancellationsByTimePeriodRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetCancellationsByTimePeriod", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public GetCancellationsByTimePeriodRequestBody Body;
        
        public GetCancellationsByTimePeriodRequest() {
        }
        
        public GetCancellationsByTimePeriodRequest(GetCancellationsByTimePeriodRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class GetCancellationsByTimePeriodRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public string uid;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string pwd;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=2)]
        public TimePeriodOption timePeriodOption;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=3)]
        public System.DateTime fromDate;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=4)]
        public System.DateTime toDate;
        
        public GetCancellationsByTimePeriodRequestBody() {
        }
        
        public GetCancellationsByTimePeriodRequestBody(string uid, string pwd, TimePeriodOption timePeriodOption, System.DateTime fromDate, System.DateTime toDate) {
            this.uid = uid;
            this.pwd = pwd;
            this.timePeriodOption = timePeriodOption;
            this.fromDate = fromDate;
            this.toDate = toDate;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class GetCancellationsByTimePeriodResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetCancellationsByTimePeriodResponse", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public GetCancellationsByTimePeriodResponseBody Body;
        
        public GetCancellationsByTimePeriodResponse() {
        }
        
        public GetCancellationsByTimePeriodResponse(GetCancellationsByTimePeriodResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class GetCancellationsByTimePeriodResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public CancelledBookingTransfer[] GetCancellationsByTimePeriodResult;
        
        public GetCancellationsByTimePeriodResponseBody() {
        }
        
        public GetCancellationsByTimePeriodResponseBody(CancelledBookingTransfer[] GetCancellationsByTimePeriodResult) {
            this.GetCancellationsByTimePeriodResult = GetCancellationsByTimePeriodResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class GetCancellationsByResourceAndTimePeriodRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetCancellationsByResourceAndTimePeriod", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public GetCancellationsByResourceAndTimePeriodRequestBody Body;
        
        public GetCancellationsByResourceAndTimePeriodRequest() {
        }
        
        public GetCancellationsByResourceAndTimePeriodRequest(GetCancellationsByResourceAndTimePeriodRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class GetCancellationsByResourceAndTimePeriodRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public string uid;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string pwd;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=2)]
        public TimePeriodOption timePeriodOption;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=3)]
        public System.DateTime fromDate;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=4)]
        public System.DateTime toDate;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=5)]
        public long resourceId;
        
        public GetCancellationsByResourceAndTimePeriodRequestBody() {
        }
        
        public GetCancellationsByResourceAndTimePeriodRequestBody(string uid, string pwd, TimePeriodOption timePeriodOption, System.DateTime fromDate, System.DateTime toDate, long resourceId) {
            this.uid = uid;
            this.pwd = pwd;
            this.timePeriodOption = timePeriodOption;
            this.fromDate = fromDate;
            this.toDate = toDate;
            this.resourceId = resourceId;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class GetCancellationsByResourceAndTimePeriodResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetCancellationsByResourceAndTimePeriodResponse", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public GetCancellationsByResourceAndTimePeriodResponseBody Body;
        
        public GetCancellationsByResourceAndTimePeriodResponse() {
        }
        
        public GetCancellationsByResourceAndTimePeriodResponse(GetCancellationsByResourceAndTimePeriodResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class GetCancellationsByResourceAndTimePeriodResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public CancelledBookingTransfer[] GetCancellationsByResourceAndTimePeriodResult;
        
        public GetCancellationsByResourceAndTimePeriodResponseBody() {
        }
        
        public GetCancellationsByResourceAndTimePeriodResponseBody(CancelledBookingTransfer[] GetCancellationsByResourceAndTimePeriodResult) {
            this.GetCancellationsByResourceAndTimePeriodResult = GetCancellationsByResourceAndTimePeriodResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class AddSlotWithCollisionStrategyRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="AddSlotWithCollisionStrategy", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public AddSlotWithCollisionStrategyRequestBody Body;
        
        public AddSlotWithCollisionStrategyRequest() {
        }
        
        public AddSlotWithCollisionStrategyRequest(AddSlotWithCollisionStrategyRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class AddSlotWithCollisionStrategyRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public string uid;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string pwd;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=2)]
        public System.DateTime time;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=3)]
        public uint durationMinutes;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=4)]
        public string restrictions;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=5)]
        public long resourceId;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=6)]
        public bool allowCollisions;
        
        public AddSlotWithCollisionStrategyRequestBody() {
        }
        
        public AddSlotWithCollisionStrategyRequestBody(string uid, string pwd, System.DateTime time, uint durationMinutes, string restrictions, long resourceId, bool allowCollisions) {
            this.uid = uid;
            this.pwd = pwd;
            this.time = time;
            this.durationMinutes = durationMinutes;
            this.restrictions = restrictions;
            this.resourceId = resourceId;
            this.allowCollisions = allowCollisions;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class AddSlotWithCollisionStrategyResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="AddSlotWithCollisionStrategyResponse", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public AddSlotWithCollisionStrategyResponseBody Body;
        
        public AddSlotWithCollisionStrategyResponse() {
        }
        
        public AddSlotWithCollisionStrategyResponse(AddSlotWithCollisionStrategyResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class AddSlotWithCollisionStrategyResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=0)]
        public long AddSlotWithCollisionStrategyResult;
        
        public AddSlotWithCollisionStrategyResponseBody() {
        }
        
        public AddSlotWithCollisionStrategyResponseBody(long AddSlotWithCollisionStrategyResult) {
            this.AddSlotWithCollisionStrategyResult = AddSlotWithCollisionStrategyResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class AddSlotWithDefaultRestrictionsRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="AddSlotWithDefaultRestrictions", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public AddSlotWithDefaultRestrictionsRequestBody Body;
        
        public AddSlotWithDefaultRestrictionsRequest() {
        }
        
        public AddSlotWithDefaultRestrictionsRequest(AddSlotWithDefaultRestrictionsRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class AddSlotWithDefaultRestrictionsRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public string uid;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string pwd;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=2)]
        public System.DateTime time;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=3)]
        public uint durationMinutes;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=4)]
        public long resourceId;
        
        public AddSlotWithDefaultRestrictionsRequestBody() {
        }
        
        public AddSlotWithDefaultRestrictionsRequestBody(string uid, string pwd, System.DateTime time, uint durationMinutes, long resourceId) {
            this.uid = uid;
            this.pwd = pwd;
            this.time = time;
            this.durationMinutes = durationMinutes;
            this.resourceId = resourceId;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class AddSlotWithDefaultRestrictionsResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="AddSlotWithDefaultRestrictionsResponse", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public AddSlotWithDefaultRestrictionsResponseBody Body;
        
        public AddSlotWithDefaultRestrictionsResponse() {
        }
        
        public AddSlotWithDefaultRestrictionsResponse(AddSlotWithDefaultRestrictionsResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class AddSlotWithDefaultRestrictionsResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=0)]
        public long AddSlotWithDefaultRestrictionsResult;
        
        public AddSlotWithDefaultRestrictionsResponseBody() {
        }
        
        public AddSlotWithDefaultRestrictionsResponseBody(long AddSlotWithDefaultRestrictionsResult) {
            this.AddSlotWithDefaultRestrictionsResult = AddSlotWithDefaultRestrictionsResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class AddSlotWithCollisionStrategyAndDefaultRestrictionsRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="AddSlotWithCollisionStrategyAndDefaultRestrictions", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public AddSlotWithCollisionStrategyAndDefaultRestrictionsRequestBody Body;
        
        public AddSlotWithCollisionStrategyAndDefaultRestrictionsRequest() {
        }
        
        public AddSlotWithCollisionStrategyAndDefaultRestrictionsRequest(AddSlotWithCollisionStrategyAndDefaultRestrictionsRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class AddSlotWithCollisionStrategyAndDefaultRestrictionsRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public string uid;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string pwd;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=2)]
        public System.DateTime time;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=3)]
        public uint durationMinutes;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=4)]
        public long resourceId;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=5)]
        public bool allowCollisions;
        
        public AddSlotWithCollisionStrategyAndDefaultRestrictionsRequestBody() {
        }
        
        public AddSlotWithCollisionStrategyAndDefaultRestrictionsRequestBody(string uid, string pwd, System.DateTime time, uint durationMinutes, long resourceId, bool allowCollisions) {
            this.uid = uid;
            this.pwd = pwd;
            this.time = time;
            this.durationMinutes = durationMinutes;
            this.resourceId = resourceId;
            this.allowCollisions = allowCollisions;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class AddSlotWithCollisionStrategyAndDefaultRestrictionsResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="AddSlotWithCollisionStrategyAndDefaultRestrictionsResponse", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public AddSlotWithCollisionStrategyAndDefaultRestrictionsResponseBody Body;
        
        public AddSlotWithCollisionStrategyAndDefaultRestrictionsResponse() {
        }
        
        public AddSlotWithCollisionStrategyAndDefaultRestrictionsResponse(AddSlotWithCollisionStrategyAndDefaultRestrictionsResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class AddSlotWithCollisionStrategyAndDefaultRestrictionsResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=0)]
        public long AddSlotWithCollisionStrategyAndDefaultRestrictionsResult;
        
        public AddSlotWithCollisionStrategyAndDefaultRestrictionsResponseBody() {
        }
        
        public AddSlotWithCollisionStrategyAndDefaultRestrictionsResponseBody(long AddSlotWithCollisionStrategyAndDefaultRestrictionsResult) {
            this.AddSlotWithCollisionStrategyAndDefaultRestrictionsResult = AddSlotWithCollisionStrategyAndDefaultRestrictionsResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class GetCollisionsRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetCollisions", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public GetCollisionsRequestBody Body;
        
        public GetCollisionsRequest() {
        }
        
        public GetCollisionsRequest(GetCollisionsRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class GetCollisionsRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public string uid;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string pwd;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=2)]
        public System.DateTime time;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=3)]
        public uint durationMinutes;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=4)]
        public long resourceId;
        
        public GetCollisionsRequestBody() {
        }
        
        public GetCollisionsRequestBody(string uid, string pwd, System.DateTime time, uint durationMinutes, long resourceId) {
            this.uid = uid;
            this.pwd = pwd;
            this.time = time;
            this.durationMinutes = durationMinutes;
            this.resourceId = resourceId;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class GetCollisionsResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetCollisionsResponse", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public GetCollisionsResponseBody Body;
        
        public GetCollisionsResponse() {
        }
        
        public GetCollisionsResponse(GetCollisionsResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class GetCollisionsResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public SlotTransfer[] GetCollisionsResult;
        
        public GetCollisionsResponseBody() {
        }
        
        public GetCollisionsResponseBody(SlotTransfer[] GetCollisionsResult) {
            this.GetCollisionsResult = GetCollisionsResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class GetCollisionsBySlotIdRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetCollisionsBySlotId", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public GetCollisionsBySlotIdRequestBody Body;
        
        public GetCollisionsBySlotIdRequest() {
        }
        
        public GetCollisionsBySlotIdRequest(GetCollisionsBySlotIdRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class GetCollisionsBySlotIdRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public string uid;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string pwd;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=2)]
        public long slotId;
        
        public GetCollisionsBySlotIdRequestBody() {
        }
        
        public GetCollisionsBySlotIdRequestBody(string uid, string pwd, long slotId) {
            this.uid = uid;
            this.pwd = pwd;
            this.slotId = slotId;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class GetCollisionsBySlotIdResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetCollisionsBySlotIdResponse", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public GetCollisionsBySlotIdResponseBody Body;
        
        public GetCollisionsBySlotIdResponse() {
        }
        
        public GetCollisionsBySlotIdResponse(GetCollisionsBySlotIdResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class GetCollisionsBySlotIdResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public SlotTransfer[] GetCollisionsBySlotIdResult;
        
        public GetCollisionsBySlotIdResponseBody() {
        }
        
        public GetCollisionsBySlotIdResponseBody(SlotTransfer[] GetCollisionsBySlotIdResult) {
            this.GetCollisionsBySlotIdResult = GetCollisionsBySlotIdResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class AddSlotRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="AddSlot", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public AddSlotRequestBody Body;
        
        public AddSlotRequest() {
        }
        
        public AddSlotRequest(AddSlotRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class AddSlotRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public string uid;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string pwd;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=2)]
        public System.DateTime time;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=3)]
        public uint durationMinutes;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=4)]
        public string restrictions;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=5)]
        public long resourceId;
        
        public AddSlotRequestBody() {
        }
        
        public AddSlotRequestBody(string uid, string pwd, System.DateTime time, uint durationMinutes, string restrictions, long resourceId) {
            this.uid = uid;
            this.pwd = pwd;
            this.time = time;
            this.durationMinutes = durationMinutes;
            this.restrictions = restrictions;
            this.resourceId = resourceId;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class AddSlotResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="AddSlotResponse", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public AddSlotResponseBody Body;
        
        public AddSlotResponse() {
        }
        
        public AddSlotResponse(AddSlotResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class AddSlotResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=0)]
        public long AddSlotResult;
        
        public AddSlotResponseBody() {
        }
        
        public AddSlotResponseBody(long AddSlotResult) {
            this.AddSlotResult = AddSlotResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class DeleteSlotByTimeAndResourceRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="DeleteSlotByTimeAndResource", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public DeleteSlotByTimeAndResourceRequestBody Body;
        
        public DeleteSlotByTimeAndResourceRequest() {
        }
        
        public DeleteSlotByTimeAndResourceRequest(DeleteSlotByTimeAndResourceRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class DeleteSlotByTimeAndResourceRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public string uid;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string pwd;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=2)]
        public System.DateTime time;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=3)]
        public long resourceId;
        
        public DeleteSlotByTimeAndResourceRequestBody() {
        }
        
        public DeleteSlotByTimeAndResourceRequestBody(string uid, string pwd, System.DateTime time, long resourceId) {
            this.uid = uid;
            this.pwd = pwd;
            this.time = time;
            this.resourceId = resourceId;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class DeleteSlotByTimeAndResourceResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="DeleteSlotByTimeAndResourceResponse", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public DeleteSlotByTimeAndResourceResponseBody Body;
        
        public DeleteSlotByTimeAndResourceResponse() {
        }
        
        public DeleteSlotByTimeAndResourceResponse(DeleteSlotByTimeAndResourceResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class DeleteSlotByTimeAndResourceResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=0)]
        public long DeleteSlotByTimeAndResourceResult;
        
        public DeleteSlotByTimeAndResourceResponseBody() {
        }
        
        public DeleteSlotByTimeAndResourceResponseBody(long DeleteSlotByTimeAndResourceResult) {
            this.DeleteSlotByTimeAndResourceResult = DeleteSlotByTimeAndResourceResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class DeleteSlotByIdRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="DeleteSlotById", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public DeleteSlotByIdRequestBody Body;
        
        public DeleteSlotByIdRequest() {
        }
        
        public DeleteSlotByIdRequest(DeleteSlotByIdRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class DeleteSlotByIdRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public string uid;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string pwd;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=2)]
        public long identifier;
        
        public DeleteSlotByIdRequestBody() {
        }
        
        public DeleteSlotByIdRequestBody(string uid, string pwd, long identifier) {
            this.uid = uid;
            this.pwd = pwd;
            this.identifier = identifier;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class DeleteSlotByIdResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="DeleteSlotByIdResponse", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public DeleteSlotByIdResponseBody Body;
        
        public DeleteSlotByIdResponse() {
        }
        
        public DeleteSlotByIdResponse(DeleteSlotByIdResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class DeleteSlotByIdResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=0)]
        public long DeleteSlotByIdResult;
        
        public DeleteSlotByIdResponseBody() {
        }
        
        public DeleteSlotByIdResponseBody(long DeleteSlotByIdResult) {
            this.DeleteSlotByIdResult = DeleteSlotByIdResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class GetResourcesRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetResources", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public GetResourcesRequestBody Body;
        
        public GetResourcesRequest() {
        }
        
        public GetResourcesRequest(GetResourcesRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class GetResourcesRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public string uid;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string pwd;
        
        public GetResourcesRequestBody() {
        }
        
        public GetResourcesRequestBody(string uid, string pwd) {
            this.uid = uid;
            this.pwd = pwd;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class GetResourcesResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetResourcesResponse", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public GetResourcesResponseBody Body;
        
        public GetResourcesResponse() {
        }
        
        public GetResourcesResponse(GetResourcesResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class GetResourcesResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public ResourceTransfer[] GetResourcesResult;
        
        public GetResourcesResponseBody() {
        }
        
        public GetResourcesResponseBody(ResourceTransfer[] GetResourcesResult) {
            this.GetResourcesResult = GetResourcesResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class GetFileRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetFile", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public GetFileRequestBody Body;
        
        public GetFileRequest() {
        }
        
        public GetFileRequest(GetFileRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class GetFileRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public string uid;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string pwd;
        
        [System.Runtime.Serialization.DataMemberAttribute(Order=2)]
        public long id;
        
        public GetFileRequestBody() {
        }
        
        public GetFileRequestBody(string uid, string pwd, long id) {
            this.uid = uid;
            this.pwd = pwd;
            this.id = id;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class GetFileResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetFileResponse", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public GetFileResponseBody Body;
        
        public GetFileResponse() {
        }
        
        public GetFileResponse(GetFileResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class GetFileResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public byte[] GetFileResult;
        
        public GetFileResponseBody() {
        }
        
        public GetFileResponseBody(byte[] GetFileResult) {
            this.GetFileResult = GetFileResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class GetNewBookingsRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetNewBookings", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public GetNewBookingsRequestBody Body;
        
        public GetNewBookingsRequest() {
        }
        
        public GetNewBookingsRequest(GetNewBookingsRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class GetNewBookingsRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public string uid;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string pwd;
        
        public GetNewBookingsRequestBody() {
        }
        
        public GetNewBookingsRequestBody(string uid, string pwd) {
            this.uid = uid;
            this.pwd = pwd;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class GetNewBookingsResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetNewBookingsResponse", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public GetNewBookingsResponseBody Body;
        
        public GetNewBookingsResponse() {
        }
        
        public GetNewBookingsResponse(GetNewBookingsResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class GetNewBookingsResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public BookingTransfer[] GetNewBookingsResult;
        
        public GetNewBookingsResponseBody() {
        }
        
        public GetNewBookingsResponseBody(BookingTransfer[] GetNewBookingsResult) {
            this.GetNewBookingsResult = GetNewBookingsResult;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class GetNewCancellationsRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetNewCancellations", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public GetNewCancellationsRequestBody Body;
        
        public GetNewCancellationsRequest() {
        }
        
        public GetNewCancellationsRequest(GetNewCancellationsRequestBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal partial class GetNewCancellationsRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public string uid;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string pwd;
        
        public GetNewCancellationsRequestBody() {
        }
        
        public GetNewCancellationsRequestBody(string uid, string pwd) {
            this.uid = uid;
            this.pwd = pwd;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    internal partial class GetNewCancellationsResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetNewCancellationsResponse", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/", Order=0)]
        public GetNewCancellationsResponseBody Body;
        
        public GetNewCancellationsResponse() {
        }
        
        public GetNewCancellationsResponse(GetNewCancellationsResponseBody Body) {
            this.Body = Body;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ResourceTransfer", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.SerializableAttribute()]
    internal partial class ResourceTransfer : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        private long IdField;
        
        private string NameField;
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=0)]
        public long Id {
            get {
                return this.IdField;
            }
            set {
                this.IdField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string Name {
            get {
                return this.NameField;
            }
            set {
                this.NameField = value;
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="SlotTransfer", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.SerializableAttribute()]
    internal partial class SlotTransfer : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        private long IdField;
        
        private System.DateTime TimeField;
        
        private uint DurationMinutesField;
        
        private string RestrictionsField;
        
        private ResourceTransfer ResourceField;
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=0)]
        public long Id {
            get {
                return this.IdField;
            }
            set {
                this.IdField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=1)]
        public System.DateTime Time {
            get {
                return this.TimeField;
            }
            set {
                this.TimeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=2)]
        public uint DurationMinutes {
            get {
                return this.DurationMinutesField;
            }
            set {
                this.DurationMinutesField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=3)]
        public string Restrictions {
            get {
                return this.RestrictionsField;
            }
            set {
                this.RestrictionsField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=4)]
        public ResourceTransfer Resource {
            get {
                return this.ResourceField;
            }
            set {
                this.ResourceField = value;
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="BookingTransfer", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.SerializableAttribute()]
    internal partial class BookingTransfer : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        private SlotTransfer SlotField;
        
        private string BookingNumberField;
        
        private System.DateTime BookedDateField;
        
        private string CompanyNameField;
        
        private string InformationField;
        
        private decimal ExcessAmountField;
        
        private string PatientAddressField;
        
        private string PatientEmailField;
        
        private string PatientInformationField;
        
        private string PatientInjuryNumberField;
        
        private string PatientInsuranceNumberField;
        
        private string PatientNameField;
        
        private string PatientPhoneField;
        
        private string PatientSocialSecurityNumberField;
        
        private string PatientSymptomField;
        
        private string PaymentInformationField;
        
        private InsuranceInstructionTransfer InsuranceInstructionField;
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public SlotTransfer Slot {
            get {
                return this.SlotField;
            }
            set {
                this.SlotField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string BookingNumber {
            get {
                return this.BookingNumberField;
            }
            set {
                this.BookingNumberField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=2)]
        public System.DateTime BookedDate {
            get {
                return this.BookedDateField;
            }
            set {
                this.BookedDateField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=3)]
        public string CompanyName {
            get {
                return this.CompanyNameField;
            }
            set {
                this.CompanyNameField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=4)]
        public string Information {
            get {
                return this.InformationField;
            }
            set {
                this.InformationField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=5)]
        public decimal ExcessAmount {
            get {
                return this.ExcessAmountField;
            }
            set {
                this.ExcessAmountField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=6)]
        public string PatientAddress {
            get {
                return this.PatientAddressField;
            }
            set {
                this.PatientAddressField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=7)]
        public string PatientEmail {
            get {
                return this.PatientEmailField;
            }
            set {
                this.PatientEmailField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=8)]
        public string PatientInformation {
            get {
                return this.PatientInformationField;
            }
            set {
                this.PatientInformationField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=9)]
        public string PatientInjuryNumber {
            get {
                return this.PatientInjuryNumberField;
            }
            set {
                this.PatientInjuryNumberField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=10)]
        public string PatientInsuranceNumber {
            get {
                return this.PatientInsuranceNumberField;
            }
            set {
                this.PatientInsuranceNumberField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=11)]
        public string PatientName {
            get {
                return this.PatientNameField;
            }
            set {
                this.PatientNameField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=12)]
        public string PatientPhone {
            get {
                return this.PatientPhoneField;
            }
            set {
                this.PatientPhoneField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=13)]
        public string PatientSocialSecurityNumber {
            get {
                return this.PatientSocialSecurityNumberField;
            }
            set {
                this.PatientSocialSecurityNumberField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=14)]
        public string PatientSymptom {
            get {
                return this.PatientSymptomField;
            }
            set {
                this.PatientSymptomField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=15)]
        public string PaymentInformation {
            get {
                return this.PaymentInformationField;
            }
            set {
                this.PaymentInformationField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=16)]
        public InsuranceInstructionTransfer InsuranceInstruction {
            get {
                return this.InsuranceInstructionField;
            }
            set {
                this.InsuranceInstructionField = value;
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="InsuranceInstructionTransfer", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.SerializableAttribute()]
    internal partial class InsuranceInstructionTransfer : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        private string NameField;
        
        private string MessageField;
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public string Name {
            get {
                return this.NameField;
            }
            set {
                this.NameField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string Message {
            get {
                return this.MessageField;
            }
            set {
                this.MessageField = value;
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CancelledBookingTransfer", Namespace="http://services.bokadoktorn.se/SurgeryServices/v2/")]
    [System.SerializableAttribute()]
    internal partial class CancelledBookingTransfer : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        private SlotTransfer SlotField;
        
        private string BookingNumberField;
        
        private string CompanyNameField;
        
        private string InformationField;
        
        private string ReasonField;
        
        private System.DateTime CancelledDateField;
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public SlotTransfer Slot {
            get {
                return this.SlotField;
            }
            set {
                this.SlotField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string BookingNumber {
            get {
                return this.BookingNumberField;
            }
            set {
                this.BookingNumberField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public string CompanyName {
            get {
                return this.CompanyNameField;
            }
            set {
                this.CompanyNameField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=3)]
        public string Information {
            get {
                return this.InformationField;
            }
            set {
                this.InformationField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=4)]
        public string Reason {
            get {
                return this.ReasonField;
            }
            set {
                this.ReasonField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=5)]
        public System.DateTime CancelledDate {
            get {
                return this.CancelledDateField;
            }
            set {
                this.CancelledDateField = value;
            }
        }
    }
}
