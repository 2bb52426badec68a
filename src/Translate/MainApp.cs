/*
 * Reads a text file line by line and keeps only lines whose last identifier is the fixed language
 * code and whose third-from-last identifier is one of two fixed values. It then files each kept
 * text into a static dictionary chosen by object type, under a prefixed key. DoLine splits each
 * line and dispatches on its first character to a Handle method, which builds the key and adds the
 * text, logging duplicate keys to addExceptions. In rbc mode, MoveCaptions then replaces form
 * captions with differing page captions. Main writes the dictionaries as key: "text" lines and the
 * duplicate log, so every input line must be processed before MoveCaptions or output.
 */
using System;
using System.Collections.Generic;
using System.IO;

namespace Translate {
  class MainApp {
  /// <summary>
  /// Set in Main before any DoLine call; DoLine drops every line whose last identifier differs from
  /// it.
  /// </summary>
  public static string languageCode;

    /// <summary>
    /// Only a third argument exactly equal to "rbc" sets this; any other third argument is accepted
    /// and ignored.
    /// </summary>
    static public bool isRBC = false;
    // dictionaries of tables, fields, forms, captions, pages, reports and dataports
    // keys have T_, F_, P_, R_ or D_ prefixes to identify the object type
    static public Dictionary<string,string> tables = new Dictionary<string,string>();
    static public Dictionary<string,string> tableFields = new Dictionary<string,string>();
    static public Dictionary<string,string> forms = new Dictionary<string,string>();
    static public Dictionary<string,string> formCaptions = new Dictionary<string,string>();
    /// <summary>
    /// Filled by HandlePage and read only by MoveCaptions; it is never written to the output file.
    /// </summary>
    static public Dictionary<string,string> pages = new Dictionary<string,string>();
    static public Dictionary<string,string> reports = new Dictionary<string,string>();
    static public Dictionary<string,string> dataports = new Dictionary<string,string>();
    static public Dictionary<string,string> requestFormCaptions = new Dictionary<string,string>();

    /// <summary>
    /// One message for each Add that hit an existing key; the first text stored under a key is kept
    /// and later ones are only logged.
    /// </summary>
    static public List<string> addExceptions = new List<string>();
    [STAThread]
    public static void Main(String[] args) {
      languageCode = "L999"; // codeBase

      String inputFile, outputFile;
      if (args.Length == 2) {
        inputFile = args[0];
        outputFile = args[1];
      }
      else if (args.Length == 3) {
        inputFile = args[0];
        outputFile = args[1];
        if (args[2] == "rbc") {
          isRBC = true;
        }
      }
      else {
        Console.WriteLine("syntax: translate infile outfile <rbc>");
        return;
      }
      // delete the logs and output if they exist
      if (File.Exists("CapReplacements.txt")) {
        File.Delete("CapReplacements.txt");
      }
      if (File.Exists("AddErrors.txt")) {
        File.Delete("AddErrors.txt");
      }
      if (File.Exists(outputFile)) {
        File.Delete(outputFile);
      }
      using (StreamReader reader = new StreamReader(inputFile)) {
        String line;
        while ((line = reader.ReadLine()) != null) {
          DoLine(line);
        }
      }
      if (isRBC) {
        MoveCaptions();
      }
      // Object-level captions (tables, forms, reports, dataports) are written before field and
      // control captions; within one dictionary the order is whatever Dictionary enumeration
      // yields.
      using (StreamWriter writer = new StreamWriter(outputFile)) {
        foreach (KeyValuePair<string, string> line in tables) {
          writer.WriteLine(format(line));
        }
        foreach (KeyValuePair<string, string> line in forms) {
          writer.WriteLine(format(line));
        }
        foreach (KeyValuePair<string, string> line in reports) {
          writer.WriteLine(format(line));
        }
        foreach (KeyValuePair<string, string> line in dataports) {
          writer.WriteLine(format(line));
        }
        foreach (KeyValuePair<string, string> line in tableFields) {
          writer.WriteLine(format(line));
        }
        foreach (KeyValuePair<string, string> line in formCaptions) {
          writer.WriteLine(format(line));
        }
        foreach (KeyValuePair<string, string> line in requestFormCaptions) {
          writer.WriteLine(format(line));
        }
      }
      // Always created, even when no duplicates occurred.
      using (StreamWriter writer = new StreamWriter("AddErrors.txt")) {
        foreach (string line in addExceptions) {
          writer.WriteLine(line);
        }
      }
    }

    /// <summary>
    /// Maps each page key to a form key by replacing every 'P' in it, e.g. P_21 becomes F_21. A
    /// form is changed only if it exists and its caption differs; pages without a matching form are
    /// skipped.
    /// </summary>
    static void MoveCaptions() {
      List<String> outLines = new List<String>();
      foreach (KeyValuePair<string, string> line in pages) {
        String formCaption = "";
        String formKey = line.Key.Replace("P","F");
        // replace the form captions with the page captions
        if (forms.TryGetValue(formKey, out formCaption) &&
            line.Value != formCaption) {
          forms.Remove(formKey);
          // Remove then Add replaces the value; Add alone would throw on the existing key.
          forms.Add(formKey, line.Value);
          String outLine = "Object " + line.Key +
            ": Form caption is \"" + formCaption + "\"" +
            " and Page caption is \"" + line.Value + "\"";
          outLines.Add(outLine);
        }
      }

      using (StreamWriter writer = new StreamWriter("CapReplacements.txt")) {
        foreach (String thisLine in outLines) {
          writer.WriteLine(thisLine);
        }
      }
    }

    /// <summary>
    /// Example: key T_18 with value Customer gives T_18: "Customer"; the value is written as is.
    /// </summary>
    static string format(KeyValuePair<string,string> line) {
      return line.Key + ": \"" + line.Value + "\"";
    }

    /// <summary>
    /// Split(delimiters, 2) splits only at the first colon, so the text may itself contain colons.
    /// A line without a colon throws IndexOutOfRangeException at splitLine[1], as does a line with
    /// fewer than three dash-separated identifiers at values[count-3], ending the run.
    /// </summary>
    public static void DoLine(String line) {
      char[] delimiters = new char[] {':'};
      String[] splitLine = line.Split(delimiters,2);
      char[] delimiters2 = new char[] {'-'};
      String[] values = splitLine[0].Split(delimiters2);
      String text = splitLine[1];
      int count = values.Length;
      string language = values[count-1];
      if (language != languageCode) {
        return;
      }
      string patch = values[count-3];
      if (patch != "P8629" && patch != "P8631") {
        return;
      }
      // Empty texts are dropped so no empty caption is stored.
      if (text == "") {
        return;
      }
      // Each Handle method drops this first character with Substring(1) when building its key;
      // letters other than the five listed are ignored. Lines starting with N go to pages under a
      // P_ prefix.
      String lineType = values[0][0].ToString();
      switch (lineType) {
      case "T":
        HandleTable(values,text);
        break;
      case "F":
        HandleForm(values,text);
        break;
      case "N":
        HandlePage(values,text);
        break;
      case "R":
        HandleReport(values,text);
        break;
      case "D":
        HandleDataport(values,text);
        break;
      default:
        break;
      }
    }

    /// <summary>
    /// Needs at least three identifiers. Example: N21 gives key P_21, which MoveCaptions maps to
    /// F_21, the key HandleForm builds from F21.
    /// </summary>
    static void HandlePage(String[] identifiers, String text) {
      if (identifiers[1][0] == 'P' &&
          identifiers[2][0] != 'G') {
        String key = "P_" + identifiers[0].Substring(1);

        try{
          pages.Add(key,text);
        }
        catch (System.ArgumentException) {
          addExceptions.Add("Failed to insert " + key + " : " + text);
        }
      }
    }


    /// <summary>
    /// Example: T18 with second identifier F5 gives field key T_18_5, while a second identifier
    /// starting with P gives table key T_18. Other second identifiers are ignored.
    /// </summary>
    public static void HandleTable(String[] identifiers, String text) {
      if (identifiers[1][0] == 'P') {
        String key = "T_" + identifiers[0].Substring(1);

        try{
          tables.Add(key,text);
        }
        catch (System.ArgumentException) {
          addExceptions.Add("Failed to insert " + key + " : " + text);
        }
      }
      else if (identifiers[1][0] == 'F') {
        String key = "T_" + identifiers[0].Substring(1) + "_" +
          identifiers[1].Substring(1);
        try {
          tableFields.Add(key,text);
        }
        catch (System.ArgumentException) {
          addExceptions.Add("Failed to insert " + key + " : " + text);
        }
      }
    }

    /// <summary>
    /// A C line must have at least four identifiers or identifiers[3] throws. The fourth decides
    /// the key's suffix: F21-C3-x-Y1 gives F_21_3, but F21-C3-x-M7 gives F_21_7. Ampersands are
    /// removed, so "&amp;OK" is stored as "OK".
    /// </summary>
    public static void HandleForm(String[] identifiers, String text) {
      if (identifiers[1][0] == 'P') {
        String key = "F_" + identifiers[0].Substring(1);
        try{
          forms.Add(key,text);
        }
        catch (System.ArgumentException) {
          addExceptions.Add("Failed to insert " + key + " : " + text);
        }
      }
      else if (identifiers[1][0] == 'C' &&
               identifiers[3][0] != 'M') {
        // strip ampersands off the captions
        String captionText = text.Replace("&", "");
        String key = "F_" + identifiers[0].Substring(1) + "_" +
          identifiers[1].Substring(1);
        try {
          formCaptions.Add(key,captionText);
        }
        catch (System.ArgumentException) {
          addExceptions.Add("Failed to insert " + key +
                            " : " + captionText);
        }
      }
      else if (identifiers[1][0] == 'C' &&
               identifiers[3][0] == 'M') {
        // strip ampersands off the captions
        String captionText = text.Replace("&", "");
        String key = "F_" + identifiers[0].Substring(1) + "_" +
          identifiers[3].Substring(1);
        try {
          formCaptions.Add(key,captionText);
        }
        catch (System.ArgumentException) {
          addExceptions.Add("Failed to insert " + key +
                            " : " + captionText);
        }
      }
    }

    /// <summary>
    /// Example: R50-F1-C2 gives request form caption key R_50_F_1_2; lines with other second or
    /// third identifiers are ignored.
    /// </summary>
    public static void HandleReport(String[] identifiers, String text) {
      if (identifiers[1][0] == 'P') {
        String key = "R_" + identifiers[0].Substring(1);

        try{
          reports.Add(key,text);
        }
        catch (System.ArgumentException) {
          addExceptions.Add("Failed to insert " + key + " : " + text);
        }
      }
      else if (identifiers[1][0] == 'F' &&
               identifiers[2][0] == 'C') {
        String key = "R_" + identifiers[0].Substring(1) + "_F_" +
          identifiers[1].Substring(1) + "_" + identifiers[2].Substring(1);
        try {
          requestFormCaptions.Add(key,text);
        }
        catch (System.ArgumentException) {
          addExceptions.Add("Failed to insert " + key + " : " + text);
        }
      }
    }

    /// <summary>
    /// Only object-level dataport captions are kept; every other dataport line is dropped.
    /// </summary>
    public static void HandleDataport(String[] identifiers, String text) {
      if (identifiers[1][0] == 'P') {
        String key = "D_" + identifiers[0].Substring(1);

        try{
          dataports.Add(key,text);
        }
        catch (System.ArgumentException) {
          addExceptions.Add("Failed to insert " + key + " : " + text);
        }
      }
    }
  }
}
