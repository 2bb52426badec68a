namespace evlevia {
    using System.Xml.Serialization;
    
    
    [global::System.Serializable()]
    [global::System.Xml.Serialization.XmlTypeAttribute(Namespace="http://evlevia.org.ua/services/lib5")]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("SharpDevelop", "3.0.0.2968")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class phraseology {
        
        public int id;
        
        public string phras;
        
        public sbyte l;
        
        public int aid;
        
        public int sort;
        
        public phraseology() {
        }
    }
}

#pragma warning restore 1591
