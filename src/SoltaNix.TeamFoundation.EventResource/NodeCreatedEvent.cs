using System;
using System.Xml.Serialization;

namespace SoltaNix.TeamFoundation.EventResource
{
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="", IsNullable=true)]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class NodeCreatedEvent
    {

        private string projectUriField;

        private string nodeUriField;

        private string nameField;

        public string ProjectUri
        {
            get
            {
                return this.projectUriField;
            }
            set
            {
                this.projectUriField = value;
            }
        }

        public string NodeUri
        {
            get
            {
                return this.nodeUriField;
            }
            set
            {
                this.nodeUriField = value;
            }
        }

        public string Name
        {
            get
            {
                return this.nameField;
            }
            set
            {
                this.nameField = value;
            }
        }
    }
}
