/*
 * Splits one "key = text" line into a trimmed Id and Translate, keeping the type given to the
 * constructor; ToString joins the two parts back with " = ". Use is never set by the code here.
 */
using System;

namespace Translate
{
    public class Item
    {
        public string Id;
        public string Translate;
        public string Type;
        public bool Use;


        public Item(string source, string type)
        {
            this.Type = type;
            // ParseString clears Id and Translate before filling them, so a line without '='
            // becomes the whole Id with empty text, and an empty line gives two empty strings.
            this.ParseString(source);
        }

        public Item() { }

        public override string ToString()
        {
            return this.Id + " = " + this.Translate;
        }

        private void ParseString(string source)
        {
            bool separatorFound = false;
            this.Translate = this.Id = String.Empty;
            foreach (char c in source)
            { 
                // Only the first '=' splits key from text; later '=' characters stay in the text, so
                // "a = b=c" gives text "b=c".
                if (c == '=' && !separatorFound)
                { 
                    separatorFound = true;
                    continue;
                }
                if (!separatorFound) { this.Id += c; }
                else
                { 
                   this.Translate += c;
                }
            } 
            // Trimming drops the spaces around the separator, so " a = b " gives Id "a" and text
            // "b".
            this.Id = this.Id.Trim();
            this.Translate = this.Translate.Trim();       
        }
    }
}
