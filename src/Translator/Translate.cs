using System;
using Microsoft.VisualBasic;

namespace Translator
{
  /// <summary>
  /// 汉字转换类：简体转繁体，繁体转简体，全角转半角，半角转全角
  /// </summary>
  public class Translate
  {
    /// <summary>
    /// 全角→半角
    /// </summary>
    /// <param name="strWide">全角字符</param>
    /// <returns>半角字符</returns>
    public static String Wide2Narrow(String strWide)
    {
      // Wide2Narrow and Narrow2Wide both go through the same StrConv call with opposite flags, so
      // a round trip only restores characters that have both widths.
      return Strings.StrConv(strWide, VbStrConv.Narrow, 0);
    }
    /// <summary>
    /// 简体→繁体
    /// </summary>
    /// <param name="strSimplified">简体字符串</param>
    /// <returns>繁体字符串</returns>
    /// <example>
    /// <code lang="C#">
    /// richTextBox1.Text = Simplified2Traditional(textBox1.Text );
    /// </code>
    /// </example>
    public static String Simplified2Traditional(String strSimplified)
    {
      // Locale ID 2052 (Chinese, PRC) makes the conversion independent of the machine's locale,
      // which need not be Chinese.
      return Strings.StrConv(strSimplified, VbStrConv.TraditionalChinese, 2052);
    }
    /// <summary>
    /// 半角→全角
    /// </summary>
    /// <param name="strNarrow">半角字符</param>
    /// <returns>全角字符</returns>
    public static String Narrow2Wide(String strNarrow)
    {
      return Strings.StrConv(strNarrow, VbStrConv.Wide, 0);
    }
    //繁体转简体
    /// <summary>
    /// 繁体→简体
    /// </summary>
    /// <param name="strTraditional">繁体字符串</param>
    /// <returns>简体字符串</returns>
    public static String Traditional2Simplified(String strTraditional)
    {
      // Like Simplified2Traditional, this passes the Chinese locale 2052.
      return Strings.StrConv(strTraditional, VbStrConv.SimplifiedChinese, 2052);
    }
  }//class
}//namespace
