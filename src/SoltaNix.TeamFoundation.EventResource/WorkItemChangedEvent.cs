using System;
using System.Xml.Serialization;

namespace SoltaNix.TeamFoundation.EventResource
{
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="", IsNullable=true)]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class WorkItemChangedEvent
    {

        private ChangedFieldsType changedFieldsField;

        public ChangedFieldsType ChangedFields
        {
            get
            {
                return this.changedFieldsField;
            }
            set
            {
                this.changedFieldsField = value;
            }
        }
    }

    [System.SerializableAttribute()]
    public class ChangedFieldsType
    {

        private Field[] stringFieldsField;

        public Field[] StringFields
        {
            get
            {
                return this.stringFieldsField;
            }
            set
            {
                this.stringFieldsField = value;
            }
        }
    }

    [System.SerializableAttribute()]
    public class Field
    {

        private string referenceNameField;

        public string ReferenceName
        {
            get
            {
                return this.referenceNameField;
            }
            set
            {
                this.referenceNameField = value;
            }
        }
    }
}
