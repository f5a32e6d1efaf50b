using System;
using System.Xml.Serialization;

namespace QuaneRen.Common.Xsd.Messages.Felles {
    using System.Xml.Serialization;
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://www.kith.no/xmlstds/msghead/2006-05-24")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="http://www.kith.no/xmlstds/msghead/2006-05-24", IsNullable=false)]
    internal class MsgHead {
        
        private MsgInfo msgInfoField;
        private System.Collections.Generic.List<object> itemsField = new System.Collections.Generic.List<object>();
        
        public MsgInfo MsgInfo {
            get {
                return this.msgInfoField;
            }
            set {
                this.msgInfoField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute("Document", typeof(Document))]
        [System.Xml.Serialization.XmlElementAttribute("PatientReport", typeof(PatientReport))]
        public System.Collections.Generic.List<object> Items {
            get {
                return this.itemsField;
            }
            set {
                this.itemsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ItemsSpecified {
            get {
                return this.Items.Count>0;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://www.kith.no/xmlstds/msghead/2006-05-24")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="http://www.kith.no/xmlstds/msghead/2006-05-24", IsNullable=false)]
    internal class MsgInfo {
        
        private CS typeField;
        
        private string mIGversionField;
        
        private System.DateTime genDateField;
        
        private string msgIdField;
        
        private CS processingStatusField;
        
        private CS requestedPriorityField;
        
        private CS ackField;
        
        private ConversationRef conversationRefField;
        
        private Sender senderField;
        
        private Receiver receiverField;
        
        private System.Collections.Generic.List<OtherReceiver> otherReceiverField = new System.Collections.Generic.List<OtherReceiver>();
        
        private Patient patientField;
        public MsgInfo() {
            this.mIGversionField = "v1.2 2006-05-24";
        }
        
        public CS Type {
            get {
                return this.typeField;
            }
            set {
                this.typeField = value;
            }
        }
        
        public string MIGversion {
            get {
                return this.mIGversionField;
            }
            set {
                this.mIGversionField = value;
            }
        }
        
        public System.DateTime GenDate {
            get {
                return this.genDateField;
            }
            set {
                this.genDateField = value;
            }
        }
        
        public string MsgId {
            get {
                return this.msgIdField;
            }
            set {
                this.msgIdField = value;
            }
        }
        
        public CS ProcessingStatus {
            get {
                return this.processingStatusField;
            }
            set {
                this.processingStatusField = value;
            }
        }
        
        public CS RequestedPriority {
            get {
                return this.requestedPriorityField;
            }
            set {
                this.requestedPriorityField = value;
            }
        }
        
        public CS Ack {
            get {
                return this.ackField;
            }
            set {
                this.ackField = value;
            }
        }
        
        public ConversationRef ConversationRef {
            get {
                return this.conversationRefField;
            }
            set {
                this.conversationRefField = value;
            }
        }
        
        public Sender Sender {
            get {
                return this.senderField;
            }
            set {
                this.senderField = value;
            }
        }
        
        public Receiver Receiver {
            get {
                return this.receiverField;
            }
            set {
                this.receiverField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute("OtherReceiver")]
        public System.Collections.Generic.List<OtherReceiver> OtherReceiver {
            get {
                return this.otherReceiverField;
            }
            set {
                this.otherReceiverField = value;
            }
        }
        
        public Patient Patient {
            get {
                return this.patientField;
            }
            set {
                this.patientField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool OtherReceiverSpecified {
            get {
                return this.OtherReceiver.Count>0;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.kith.no/xmlstds/msghead/2006-05-24")]
    internal class CS {
        
        private string vField;
        
        private string dnField;
        
        [System.Xml.Serialization.XmlAttributeAttribute(DataType="token")]
        public string V {
            get {
                return this.vField;
            }
            set {
                this.vField = value;
            }
        }
        
        [System.Xml.Serialization.XmlAttributeAttribute()]
        public string DN {
            get {
                return this.dnField;
            }
            set {
                this.dnField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.kith.no/xmlstds/msghead/2006-05-24")]
    internal class TS {
        
        private string vField;
        
        [System.Xml.Serialization.XmlAttributeAttribute()]
        public string V {
            get {
                return this.vField;
            }
            set {
                this.vField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.kith.no/xmlstds/msghead/2006-05-24")]
    internal class URL {
        
        private string vField;
        
        [System.Xml.Serialization.XmlAttributeAttribute(DataType="anyURI")]
        public string V {
            get {
                return this.vField;
            }
            set {
                this.vField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.kith.no/xmlstds/msghead/2006-05-24")]
    internal class TeleCom {
        
        private CS typeTelecomField;
        
        private URL teleAddressField;
        
        public CS TypeTelecom {
            get {
                return this.typeTelecomField;
            }
            set {
                this.typeTelecomField = value;
            }
        }
        
        public URL TeleAddress {
            get {
                return this.teleAddressField;
            }
            set {
                this.teleAddressField = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.kith.no/xmlstds/msghead/2006-05-24")]
    internal class Address {
        
        private CS typeAddressField;
        
        private string streetAdrField;
        
        private string postalCodeField;
        
        private string cityField;
        
        private string postboxField;
        
        private CS countyField;
        
        private CS countryField;
        
        public CS TypeAddress {
            get {
                return this.typeAddressField;
            }
            set {
                this.typeAddressField = value;
            }
        }
        
        public string StreetAdr {
            get {
                return this.streetAdrField;
            }
            set {
                this.streetAdrField = value;
            }
        }
        
        public string PostalCode {
            get {
                return this.postalCodeField;
            }
            set {
                this.postalCodeField = value;
            }
        }
        
        public string City {
            get {
                return this.cityField;
            }
            set {
                this.cityField = value;
            }
        }
        
        public string Postbox {
            get {
                return this.postboxField;
            }
            set {
                this.postboxField = value;
            }
        }
        
        public CS County {
            get {
                return this.countyField;
            }
            set {
                this.countyField = value;
            }
        }
        
        public CS Country {
            get {
                return this.countryField;
            }
            set {
                this.countryField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.kith.no/xmlstds/msghead/2006-05-24")]
    internal class Ident {
        
        private string idField;
        
        private CV typeIdField;
        
        public string Id {
            get {
                return this.idField;
            }
            set {
                this.idField = value;
            }
        }
        
        public CV TypeId {
            get {
                return this.typeIdField;
            }
            set {
                this.typeIdField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.kith.no/xmlstds/msghead/2006-05-24")]
    internal class CV {
        
        private string vField;
        
        private string sField;
        
        private string dnField;
        
        private string otField;
        
        [System.Xml.Serialization.XmlAttributeAttribute(DataType="token")]
        public string V {
            get {
                return this.vField;
            }
            set {
                this.vField = value;
            }
        }
        
        [System.Xml.Serialization.XmlAttributeAttribute(DataType="token")]
        public string S {
            get {
                return this.sField;
            }
            set {
                this.sField = value;
            }
        }
        
        [System.Xml.Serialization.XmlAttributeAttribute()]
        public string DN {
            get {
                return this.dnField;
            }
            set {
                this.dnField = value;
            }
        }
        
        [System.Xml.Serialization.XmlAttributeAttribute()]
        public string OT {
            get {
                return this.otField;
            }
            set {
                this.otField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://www.kith.no/xmlstds/msghead/2006-05-24")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="http://www.kith.no/xmlstds/msghead/2006-05-24", IsNullable=false)]
    internal class ConversationRef {
        
        private string refToParentField;
        
        private string refToConversationField;
        
        public string RefToParent {
            get {
                return this.refToParentField;
            }
            set {
                this.refToParentField = value;
            }
        }
        
        public string RefToConversation {
            get {
                return this.refToConversationField;
            }
            set {
                this.refToConversationField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://www.kith.no/xmlstds/msghead/2006-05-24")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="http://www.kith.no/xmlstds/msghead/2006-05-24", IsNullable=false)]
    internal class Sender {
        
        private CS comMethodField;
        
        private Organisation organisationField;
        
        public CS ComMethod {
            get {
                return this.comMethodField;
            }
            set {
                this.comMethodField = value;
            }
        }
        
        public Organisation Organisation {
            get {
                return this.organisationField;
            }
            set {
                this.organisationField = value;
            }
        }
    }
}
