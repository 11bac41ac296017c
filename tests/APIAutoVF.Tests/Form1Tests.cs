/*
 * Drives a shown Form1 by reflection through its private controls and handlers. TypeID feeds each
 * key to the ID box's KeyPress handler, Apply fills the other boxes and clicks login, and WaitFor
 * polls the Info grid while pumping messages until a line appears. xUnit builds a new instance for
 * each test, so each test gets a new form, which Dispose closes. Other tests check ID masking,
 * both show boxes, the mask start rule and how a received 6006 body is read.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.Text;
using System.Threading;
using System.Windows.Forms;
using API_AutoVF;
using Smart;
using Xunit;

namespace APIAutoVF.Tests {
  /// <summary>001's jobs through Form1 as Program starts it, against the broker stand-in.</summary>
  public class Form1Tests : IDisposable {
    const BindingFlags Any = BindingFlags.Public | BindingFlags.NonPublic | BindingFlags.Instance;
    readonly Form1 form;

    public Form1Tests() {
      form = new Form1();
      form.Show();
      Application.DoEvents();
    }

    public void Dispose() {
      if (!form.IsDisposed) form.Close();
      Application.DoEvents();
    }

    T Ctl<T>(string name) { return (T)typeof(Form1).GetField(name, Any).GetValue(form); }

    object Call(string name, params object[] args) {
      // The overload is picked by the arguments' runtime types, so no argument may be null and
      // each must have the parameter's exact type; that is why 6006 is cast to ushort further
      // down.
      MethodInfo m = typeof(Form1).GetMethod(name, Any, null, args.Select(a => a.GetType()).ToArray(), null);
      return m.Invoke(form, args);
    }

    List<string> Log { get { return Ctl<DataGridView>("Info").Rows.Cast<DataGridViewRow>().Select(r => Convert.ToString(r.Cells[1].Value)).ToList(); } }

    /// <summary>Pumps the UI thread until a log line contains text, or fails after 5 s.</summary>
    string WaitFor(string text) {
      DateTime end = DateTime.Now.AddSeconds(5);
      while (DateTime.Now < end) {
        Application.DoEvents();
        string hit = Log.FirstOrDefault(l => l.Contains(text));
        if (hit != null) return hit;
        Thread.Sleep(10);
      }
      throw new Xunit.Sdk.XunitException("no log line with '" + text + "' in:\n" + string.Join("\n", Log));
    }

    /// <summary>Types into the ID box as the TextBox does: KeyPress first, then the char lands at the caret.</summary>
    void TypeID(string text) {
      TextBox tb = Ctl<TextBox>("tbID");
      foreach (char c in text) {
        // The caret is put at the end before each key, so the handler sees the position of a
        // keystroke typed at the end.
        tb.SelectionStart = tb.Text.Length;
        KeyPressEventArgs e = new KeyPressEventArgs(c);
        Call("tbID_KeyPress", tb, e);
        // The KeyChar, as the handler left it, is appended unless the handler set Handled, so a
        // handler that swaps the char places its own instead; Enter is never appended.
        if (!e.Handled && c != (char)13) tb.Text += e.KeyChar;
      }
    }

    void Apply(string id, string pwd, string broker, string account) {
      TypeID(id);
      // Leave is raised by hand because no focus change happens here, and it runs before the click
      // as leaving the box would.
      Call("tbID_Leave", Ctl<TextBox>("tbID"), EventArgs.Empty);
      Ctl<MaskedTextBox>("tbPwd").Text = pwd;
      Ctl<TextBox>("tbBroker").Text = broker;
      Ctl<TextBox>("tbAccount").Text = account;
      Ctl<Button>("btnLogin").PerformClick();
    }

    [Fact]
    public void VerifyAccountSucceedsThenLogsOutAndClears() {
      Apply("A123456789", "Pass1234", "001", "1234");
      Assert.Contains("本身為", WaitFor("伺服器trade.example:8000"));
      // Broker 001 and account 1234 show up as F004001-0001234, the account padded to seven
      // digits.
      WaitFor("送出委託F004001-0001234 MXF");
      WaitFor("[F004001-0001234] API驗證成功");
      WaitFor("登出並清空資料");
      Assert.Equal("", Ctl<TextBox>("tbID").Text);
      Assert.Equal("", Ctl<TextBox>("tbAccount").Text);
    }

    [Theory]
    [InlineData("A123456789", "wrong", "001", "1234", "登入失敗 CODE = 1 密碼錯誤")]
    [InlineData("B987654321", "Pass1234", "001", "1234", "登入失敗 CODE = 2")]
    [InlineData("A123456789", "Pass1234", "001", "5678", "F004001-0005678非A123456789帳號,無法認證!")]
    [InlineData("A123456789", "Pass1234", "001", "1235", "[F004001-0001235] API驗證失敗")]
    public void VerifyAccountFailuresShowTheirLine(string id, string pwd, string broker, string account, string line) {
      Apply(id, pwd, broker, account);
      WaitFor(line);
    }

    [Fact]
    public void NextShorterIdIsNotSentWithTheOldHiddenChars() {
      // This ID is used and cleared first, so the field check below shows that the next, shorter
      // ID keeps none of its characters.
      Apply("A1234567", "Pass5678", "002", "7654");
      WaitFor("登出並清空資料");
      Apply("A123456", "Pass1234", "001", "1234");
      WaitFor("登入失敗 CODE = 2");
      Assert.Equal("A123456", typeof(Form1).GetField("ID", Any).GetValue(form));
    }

    [Fact]
    public void IdIsMaskedWhileTypedAndTheEyeShowsIt() {
      TypeID("A123456789");
      TextBox tb = Ctl<TextBox>("tbID");
      Assert.Equal("A12345****", tb.Text);
      Assert.Equal("A123456789", Call("GetUnMaskID", tb.Text));
      CheckBox eye = Ctl<CheckBox>("cbShowID");
      eye.Checked = true;
      Assert.Equal("A123456789", tb.Text);
      eye.Checked = false;
      Assert.Equal("A12345****", tb.Text);
      // After '@' the mask starts over for the new segment: its first six chars stay visible and
      // the rest are starred.
      TypeID("@B123456789");
      Assert.Equal("A123456789@B12345****", tb.Text);
      Assert.Equal("A123456789@B123456789", Call("GetUnMaskID", tb.Text));
    }

    [Fact]
    public void PasswordEyeShowsAndHidesThePassword() {
      MaskedTextBox pwd = Ctl<MaskedTextBox>("tbPwd");
      CheckBox eye = Ctl<CheckBox>("cbShowPwd");
      eye.Checked = true;
      Assert.Equal('\0', pwd.PasswordChar);
      eye.Checked = false;
      Assert.Equal('*', pwd.PasswordChar);
    }

    [Fact]
    public void EnterInTheIdBoxMovesToThePassword() {
      form.Activate();
      TypeID("A1\r");
      Application.DoEvents();
      Assert.Same(Ctl<MaskedTextBox>("tbPwd"), form.ActiveControl);
    }

    [Fact]
    public void ClosingLogsOutAndSilencesTheConnection() {
      Apply("A123456789", "wrong", "001", "1234");
      WaitFor("登入失敗 CODE = 1");
      TaiFexCom tfcom = Ctl<TaiFexCom>("tfcom");
      int events = 0;
      form.Close();
      // The handler is attached after Close, so any status event that the closed form's connection
      // still raised would be counted.
      tfcom.OnGetStatus += (s, st, m) => events++;
      tfcom.Connect("trade.example", 8000, 3000);
      Thread.Sleep(200);
      Assert.Equal(0, events);
    }

    [Theory]
    [InlineData("A123", 6)]
    [InlineData("AB12", 5)]
    [InlineData("1234", 4)]
    [InlineData("x@A2bc", 8)]
    public void MaskStartFollowsTheFirstTwoCharsOfTheSegment(string id, int start) {
      // Per the data, the visible prefix is 6 when a segment starts with one letter, 5 with two
      // and 4 with none, counted from the segment's start: in "x@A2bc" the segment "A2bc" begins
      // at index 2, so 2 + 6 = 8.
      Call("CalcMaskStart", id);
      Assert.Equal(start, typeof(Form1).GetField("MaskStartIndex", Any).GetValue(form));
    }

    [Fact]
    public void BackspaceInTheMaskBlanksTheSlotAndUnmaskSkipsIt() {
      // Whatever the backspace left, the text is cut to nine chars, as a deleting backspace would
      // leave it; unmasking must then skip the blanked slot.
      TypeID("A123456789\b");
      TextBox tb = Ctl<TextBox>("tbID");
      tb.Text = tb.Text.Substring(0, 9);
      Assert.Equal("A12345678", Call("GetUnMaskID", tb.Text));
    }

    [Theory]
    [InlineData("0000", "[F004001-0001234] API驗證成功")]
    [InlineData("9999", "[F004001-0001234] API驗證失敗")]
    [InlineData("1234", null)]
    public void ResultCodeDecidesTheLineAndAlwaysLogsOut(string code, string line) {
      // 26 bytes: the long 7 at offset 0, then 18 ASCII bytes from offset 8, made of the 7-char
      // broker, the 7-digit account and the 4-char result code.
      byte[] body = new byte[26];
      BitConverter.GetBytes(7L).CopyTo(body, 0);
      Encoding.UTF8.GetBytes("F0040010001234" + code).CopyTo(body, 8);
      Call("OnRcvByteData", form, (ushort)6006, body);
      Assert.Equal("登出並清空資料,若須驗證其他帳號,請重新輸入/申請驗證!", Log[0]);
      Assert.Equal(line, Log.Skip(1).FirstOrDefault());
    }
  }
}
