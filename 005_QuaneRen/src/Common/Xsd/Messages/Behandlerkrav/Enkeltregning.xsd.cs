namespace QuaneRen.Common.Xsd.Messages.Behandlerkrav {
    using System.Xml.Serialization;
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://www.kith.no/xmlstds/bkm/2006-12-20")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="http://www.kith.no/xmlstds/bkm/2006-12-20", IsNullable=false)]
    public class BehandlerKrav {
        private System.Collections.Generic.List<Enkeltregning> enkeltregningField = new System.Collections.Generic.List<Enkeltregning>();
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("Enkeltregning")]
        public System.Collections.Generic.List<Enkeltregning> Enkeltregning {
            get {
                return this.enkeltregningField;
            }
            set {
                this.enkeltregningField = value;
            }
        }
    }
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://www.kith.no/xmlstds/bkm/2006-12-20")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="http://www.kith.no/xmlstds/bkm/2006-12-20", IsNullable=false)]
    public class Enkeltregning {
        private string guidField;
        private string regningNrField;
        private System.DateTime datoTidField;
        private string merknadField;
        private Patient patientField;
        private Behandling behandlingField;
        
        /// <remarks/>
        public string Guid {
            get {
                return this.guidField;
            }
            set {
                this.guidField = value;
            }
        }
        
        /// <remarks/>
        public string RegningNr {
            get {
                return this.regningNrField;
            }
            set {
                this.regningNrField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime DatoTid {
            get {
                return this.datoTidField;
            }
            set {
                this.datoTidField = value;
            }
        }
        
        /// <remarks/>
        public string Merknad {
            get {
                return this.merknadField;
            }
            set {
                this.merknadField = value;
            }
        }
        
        /// <remarks/>
        public Patient Patient {
            get {
                return this.patientField;
            }
            set {
                this.patientField = value;
            }
        }
        
        /// <remarks/>
        public Behandling Behandling {
            get {
                return this.behandlingField;
            }
            set {
                this.behandlingField = value;
            }
        }
    }
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://www.kith.no/xmlstds/bkm/2006-12-20")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="http://www.kith.no/xmlstds/bkm/2006-12-20", IsNullable=false)]
    public class Patient {
        private string familyNameField;
        private string middleNameField;
        private string givenNameField;
        private CS sexField;
        private CS nationalityField;
        private object itemField;
        private CS arbeidstagerNorgeField;
        
        /// <remarks/>
        public string FamilyName {
            get {
                return this.familyNameField;
            }
            set {
                this.familyNameField = value;
            }
        }
        
        /// <remarks/>
        public string MiddleName {
            get {
                return this.middleNameField;
            }
            set {
                this.middleNameField = value;
            }
        }
        
        /// <remarks/>
        public string GivenName {
            get {
                return this.givenNameField;
            }
            set {
                this.givenNameField = value;
            }
        }
        
        /// <remarks/>
        public CS Sex {
            get {
                return this.sexField;
            }
            set {
                this.sexField = value;
            }
        }
        
        /// <remarks/>
        public CS Nationality {
            get {
                return this.nationalityField;
            }
            set {
                this.nationalityField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("DateOfBirth", typeof(System.DateTime), DataType="date")]
        [System.Xml.Serialization.XmlElementAttribute("Ident", typeof(Ident))]
        public object Item {
            get {
                return this.itemField;
            }
            set {
                this.itemField = value;
            }
        }
        
        /// <remarks/>
        public CS ArbeidstagerNorge {
            get {
                return this.arbeidstagerNorgeField;
            }
            set {
                this.arbeidstagerNorgeField = value;
            }
        }
    }
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.kith.no/xmlstds/bkm/2006-12-20")]
    public class CS {
        private string vField;
        private string dNField;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlAttributeAttribute()]
        public string V {
            get {
                return this.vField;
            }
            set {
                this.vField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlAttributeAttribute()]
        public string DN {
            get {
                return this.dNField;
            }
            set {
                this.dNField = value;
            }
        }
    }
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.kith.no/xmlstds/bkm/2006-12-20")]
    public class CV {
        private string vField;
        private string sField;
        private string dNField;
        private string oTField;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlAttributeAttribute()]
        public string V {
            get {
                return this.vField;
            }
            set {
                this.vField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlAttributeAttribute()]
        public string S {
            get {
                return this.sField;
            }
            set {
                this.sField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlAttributeAttribute()]
        public string DN {
            get {
                return this.dNField;
            }
            set {
                this.dNField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlAttributeAttribute()]
        public string OT {
            get {
                return this.oTField;
            }
            set {
                this.oTField = value;
            }
        }
    }
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.kith.no/xmlstds/bkm/2006-12-20")]
    public class MO {
        private double vField;
        private string uField;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlAttributeAttribute()]
        public double V {
            get {
                return this.vField;
            }
            set {
                this.vField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlAttributeAttribute()]
        public string U {
            get {
                return this.uField;
            }
            set {
                this.uField = value;
            }
        }
    }
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.kith.no/xmlstds/bkm/2006-12-20")]
    public class Ident {
        private string idField;
        private CV typeIdField;
        
        /// <remarks/>
        public string Id {
            get {
                return this.idField;
            }
            set {
                this.idField = value;
            }
        }
        
        /// <remarks/>
        public CV TypeId {
            get {
                return this.typeIdField;
            }
            set {
                this.typeIdField = value;
            }
        }
    }
}
