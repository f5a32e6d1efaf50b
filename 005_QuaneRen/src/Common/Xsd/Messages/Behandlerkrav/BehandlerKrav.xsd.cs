namespace QuaneRen.Common.Xsd.Messages.Behandlerkrav {
    using System.Diagnostics;
    using System.Xml.Serialization;
    
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://www.kith.no/xmlstds/bkm/2006-12-20")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="http://www.kith.no/xmlstds/bkm/2006-12-20", IsNullable=false)]
    public class EEA {
        
        private CS eOSDokField;
        
        private string eEACardIdField;
        
        private string eEAIdField;
        
        private string eEATrygdekontorNavnField;
        
        private string eEATrygdekontorNrField;

        private System.DateTime eEAGyldighetFraField;
        
        private bool eEAGyldighetFraFieldSpecified;

        private System.DateTime eEAGyldighetField;
        
        private bool eEAGyldighetFieldSpecified;

        /// <remarks/>
        public CS EOSDok {
            get {
                return this.eOSDokField;
            }
            set {
                this.eOSDokField = value;
            }
        }
        
        /// <remarks/>
        public string EEACardId {
            get {
                return this.eEACardIdField;
            }
            set {
                this.eEACardIdField = value;
            }
        }
        
        /// <remarks/>
        public string EEAId {
            get {
                return this.eEAIdField;
            }
            set {
                this.eEAIdField = value;
            }
        }
        
        /// <remarks/>
        public string EEATrygdekontorNavn {
            get {
                return this.eEATrygdekontorNavnField;
            }
            set {
                this.eEATrygdekontorNavnField = value;
            }
        }
        
        /// <remarks/>
        public string EEATrygdekontorNr {
            get {
                return this.eEATrygdekontorNrField;
            }
            set {
                this.eEATrygdekontorNrField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(DataType="date")]
        public System.DateTime EEAGyldighetFra {
            get {
                return this.eEAGyldighetFraField;
            }
            set {
                this.eEAGyldighetFraField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool EEAGyldighetFraSpecified {
            get {
                return this.eEAGyldighetFraFieldSpecified;
            }
            set {
                this.eEAGyldighetFraFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(DataType="date")]
        public System.DateTime EEAGyldighet {
            get {
                return this.eEAGyldighetField;
            }
            set {
                this.eEAGyldighetField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool EEAGyldighetSpecified {
            get {
                return this.eEAGyldighetFieldSpecified;
            }
            set {
                this.eEAGyldighetFieldSpecified = value;
            }
        }
    }
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://www.kith.no/xmlstds/bkm/2006-12-20")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="http://www.kith.no/xmlstds/bkm/2006-12-20", IsNullable=false)]
    public class Behandling {
        
        private CS kodeEgenandelField;

        private System.Collections.Generic.List<CV> diagnoseField = new System.Collections.Generic.List<CV>();
        
        private CS tilsagnTKField;
        
        private string sykdomslistepunktField;
        
        private System.DateTime henvisningsDatoField;
        
        private bool henvisningsDatoFieldSpecified;
        
        private string henvisningsIdField;

        private System.Collections.Generic.List<CV> henvisningsDiagnoseField = new System.Collections.Generic.List<CV>();

        private System.DateTime operasjonsDatoField;
        
        private bool operasjonsDatoFieldSpecified;

        private int behandlingsNrField;

        private bool behandlingsNrFieldSpecified;

        private string relatertBehandlerField;
        
        private CS moderasjonskodeField;
        
        private CS behandlingsformField;

        private System.Collections.Generic.List<CS> tannField = new System.Collections.Generic.List<CS>();

        private System.Collections.Generic.List<Takst> takstField = new System.Collections.Generic.List<Takst>();

        private BehandlingSumKrav sumKravField;

        /// <remarks/>
        public CS KodeEgenandel {
            get {
                return this.kodeEgenandelField;
            }
            set {
                this.kodeEgenandelField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("Diagnose")]
        public System.Collections.Generic.List<CV> Diagnose {
            get {
                return this.diagnoseField;
            }
            set {
                this.diagnoseField = value;
            }
        }

        /// <remarks/>
        public CS TilsagnTK {
            get {
                return this.tilsagnTKField;
            }
            set {
                this.tilsagnTKField = value;
            }
        }
        
        /// <remarks/>
        public string Sykdomslistepunkt {
            get {
                return this.sykdomslistepunktField;
            }
            set {
                this.sykdomslistepunktField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(DataType="date")]
        public System.DateTime HenvisningsDato {
            get {
                return this.henvisningsDatoField;
            }
            set {
                this.henvisningsDatoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool HenvisningsDatoSpecified {
            get {
                return this.henvisningsDatoFieldSpecified;
            }
            set {
                this.henvisningsDatoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        public string HenvisningsId {
            get {
                return this.henvisningsIdField;
            }
            set {
                this.henvisningsIdField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("HenvisningsDiagnose")]
        public System.Collections.Generic.List<CV> HenvisningsDiagnose {
            get {
                return this.henvisningsDiagnoseField;
            }
            set {
                this.henvisningsDiagnoseField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(DataType="date")]
        public System.DateTime OperasjonsDato {
            get {
                return this.operasjonsDatoField;
            }
            set {
                this.operasjonsDatoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool OperasjonsDatoSpecified {
            get {
                return this.operasjonsDatoFieldSpecified;
            }
            set {
                this.operasjonsDatoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        public int BehandlingsNr {
            get {
                return this.behandlingsNrField;
            }
            set {
                this.behandlingsNrField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool BehandlingsNrSpecified {
            get {
                return this.behandlingsNrFieldSpecified;
            }
            set {
                this.behandlingsNrFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        public string RelatertBehandler {
            get {
                return this.relatertBehandlerField;
            }
            set {
                this.relatertBehandlerField = value;
            }
        }
        
        /// <remarks/>
        public CS Moderasjonskode {
            get {
                return this.moderasjonskodeField;
            }
            set {
                this.moderasjonskodeField = value;
            }
        }
        
        /// <remarks/>
        public CS Behandlingsform {
            get {
                return this.behandlingsformField;
            }
            set {
                this.behandlingsformField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("Tann")]
        public System.Collections.Generic.List<CS> Tann {
            get {
                return this.tannField;
            }
            set {
                this.tannField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("Takst")]
        public System.Collections.Generic.List<Takst> Takst {
            get {
                return this.takstField;
            }
            set {
                this.takstField = value;
            }
        }
        
        /// <remarks/>
        public BehandlingSumKrav SumKrav {
            get {
                return this.sumKravField;
            }
            set {
                this.sumKravField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DiagnoseSpecified {
            get {
                return Diagnose.Count > 0;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool HenvisningsDiagnoseSpecified {
            get {
                return HenvisningsDiagnose.Count > 0;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TannSpecified {
            get {
                return Tann.Count > 0;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TakstSpecified {
            get {
                return this.Takst.Count > 0;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://www.kith.no/xmlstds/bkm/2006-12-20")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="http://www.kith.no/xmlstds/bkm/2006-12-20", IsNullable=false)]
    public class Takst {
        
        private MO verdiField;
        
        private string kodeField;
        
        private int antallField;
        
        /// <remarks/>
        public MO Verdi {
            get {
                return this.verdiField;
            }
            set {
                this.verdiField = value;
            }
        }
        
        /// <remarks/>
        public string Kode {
            get {
                return this.kodeField;
            }
            set {
                this.kodeField = value;
            }
        }
        
        /// <remarks/>
        public int Antall {
            get {
                return this.antallField;
            }
            set {
                this.antallField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://www.kith.no/xmlstds/bkm/2006-12-20")]
    public class BehandlingSumKrav {
        
        private MO egenandelHonorarField;
        
        private MO refusjonField;
        
        /// <remarks/>
        public MO EgenandelHonorar {
            get {
                return this.egenandelHonorarField;
            }
            set {
                this.egenandelHonorarField = value;
            }
        }
        
        /// <remarks/>
        public MO Refusjon {
            get {
                return this.refusjonField;
            }
            set {
                this.refusjonField = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://www.kith.no/xmlstds/bkm/2006-12-20")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="http://www.kith.no/xmlstds/bkm/2006-12-20", IsNullable=false)]
    public class Krav {
        
        private int antallRegningerField;
        
        private MO sumKravSamletField;
        
        /// <remarks/>
        public int AntallRegninger {
            get {
                return this.antallRegningerField;
            }
            set {
                this.antallRegningerField = value;
            }
        }
        
        /// <remarks/>
        public MO SumKravSamlet {
            get {
                return this.sumKravSamletField;
            }
            set {
                this.sumKravSamletField = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://www.kith.no/xmlstds/bkm/2006-12-20")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="http://www.kith.no/xmlstds/bkm/2006-12-20", IsNullable=false)]
    public class Norakokode {
        
        private MO verdiField;
        
        private string kodeField;
        
        /// <remarks/>
        public MO Verdi {
            get {
                return this.verdiField;
            }
            set {
                this.verdiField = value;
            }
        }
        
        /// <remarks/>
        public string Kode {
            get {
                return this.kodeField;
            }
            set {
                this.kodeField = value;
            }
        }
    }
}
