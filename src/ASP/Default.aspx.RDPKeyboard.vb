' Builds part of a settings page's control tree: the RDPKeyboard drop-down and its 201 items, the
' MiscellaneousPage tab view that holds it after nine other settings, and the opening controls of
' the color theme section. Control flows top-down through builder methods, each of which creates
' one control, stores it in its page field, applies the page's stylesheet skin, sets its ID and
' properties, fills its children by calling further builders, and returns it to the caller that
' adds it. Each child is added right after it is built, so the order of the calls is the order the
' markup renders in. The page fields RDPKeyboard, MiscellaneousPage, ChooseColorTheme and
' ColorThemeAlert1 are shared state that these builders overwrite with the instances they create.
' The partial class inherits Global.preferences_default.
Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    ''' <summary>
    ''' Fills the RDPKeyboard combo's item collection with 201 entries, each returned by its own
    ''' builder, __BuildControl__control210 through __BuildControl__control410. Items are appended
    ''' in ascending builder number, so an entry's zero-based index equals its builder number minus
    ''' 210: control210 lands at index 0, control309 at index 99 and control410 at index 200. The
    ''' parameter is the Items collection of the combo built in __BuildControlRDPKeyboard, and
    ''' nothing is returned. The attribute tells the debugger to step over this method, as it does
    ''' for every method in this file.
    ''' </summary>
    <DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control209(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        ' Each entry gets its own local variable and is added right after it is built. Swapping
        ' two build and add pairs swaps those entries in the rendered list. Inserting or removing
        ' a pair shifts the index of every entry after it.
        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem

        ' The builder for this first entry takes no arguments, so whatever text or value the entry
        ' carries is decided inside that builder, not here.
        __ctrl1 = Me.__BuildControl__control210

        ' Add appends to the end of the collection. When the collection passed in is empty, this
        ' first entry becomes index 0. If it already held items, every index given in these
        ' comments would shift up by that count.
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem

        __ctrl2 = Me.__BuildControl__control211

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem

        __ctrl3 = Me.__BuildControl__control212

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem

        __ctrl4 = Me.__BuildControl__control213

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Telerik.Web.UI.RadComboBoxItem

        __ctrl5 = Me.__BuildControl__control214

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Telerik.Web.UI.RadComboBoxItem

        __ctrl6 = Me.__BuildControl__control215

        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Telerik.Web.UI.RadComboBoxItem

        __ctrl7 = Me.__BuildControl__control216

        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Telerik.Web.UI.RadComboBoxItem

        __ctrl8 = Me.__BuildControl__control217

        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Telerik.Web.UI.RadComboBoxItem

        __ctrl9 = Me.__BuildControl__control218

        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Telerik.Web.UI.RadComboBoxItem

        ' Worked example: the local suffix plus 209 gives the builder number. __ctrl10 comes from
        ' control219 and ends up at index 9, the tenth entry in the drop-down.
        __ctrl10 = Me.__BuildControl__control219

        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Telerik.Web.UI.RadComboBoxItem

        __ctrl11 = Me.__BuildControl__control220

        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Telerik.Web.UI.RadComboBoxItem

        __ctrl12 = Me.__BuildControl__control221

        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Telerik.Web.UI.RadComboBoxItem

        __ctrl13 = Me.__BuildControl__control222

        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Telerik.Web.UI.RadComboBoxItem

        __ctrl14 = Me.__BuildControl__control223

        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Telerik.Web.UI.RadComboBoxItem

        __ctrl15 = Me.__BuildControl__control224

        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Telerik.Web.UI.RadComboBoxItem

        __ctrl16 = Me.__BuildControl__control225

        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Telerik.Web.UI.RadComboBoxItem

        __ctrl17 = Me.__BuildControl__control226

        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As Telerik.Web.UI.RadComboBoxItem

        __ctrl18 = Me.__BuildControl__control227

        __ctrl.Add(__ctrl18)

        Dim __ctrl19 As Telerik.Web.UI.RadComboBoxItem

        __ctrl19 = Me.__BuildControl__control228

        __ctrl.Add(__ctrl19)

        Dim __ctrl20 As Telerik.Web.UI.RadComboBoxItem

        __ctrl20 = Me.__BuildControl__control229

        __ctrl.Add(__ctrl20)

        Dim __ctrl21 As Telerik.Web.UI.RadComboBoxItem

        __ctrl21 = Me.__BuildControl__control230

        __ctrl.Add(__ctrl21)

        Dim __ctrl22 As Telerik.Web.UI.RadComboBoxItem

        __ctrl22 = Me.__BuildControl__control231

        __ctrl.Add(__ctrl22)

        Dim __ctrl23 As Telerik.Web.UI.RadComboBoxItem

        __ctrl23 = Me.__BuildControl__control232

        __ctrl.Add(__ctrl23)

        Dim __ctrl24 As Telerik.Web.UI.RadComboBoxItem

        __ctrl24 = Me.__BuildControl__control233

        __ctrl.Add(__ctrl24)

        Dim __ctrl25 As Telerik.Web.UI.RadComboBoxItem

        __ctrl25 = Me.__BuildControl__control234

        __ctrl.Add(__ctrl25)

        Dim __ctrl26 As Telerik.Web.UI.RadComboBoxItem

        __ctrl26 = Me.__BuildControl__control235

        __ctrl.Add(__ctrl26)

        Dim __ctrl27 As Telerik.Web.UI.RadComboBoxItem

        __ctrl27 = Me.__BuildControl__control236

        __ctrl.Add(__ctrl27)

        Dim __ctrl28 As Telerik.Web.UI.RadComboBoxItem

        __ctrl28 = Me.__BuildControl__control237

        __ctrl.Add(__ctrl28)

        Dim __ctrl29 As Telerik.Web.UI.RadComboBoxItem

        __ctrl29 = Me.__BuildControl__control238

        __ctrl.Add(__ctrl29)

        Dim __ctrl30 As Telerik.Web.UI.RadComboBoxItem

        __ctrl30 = Me.__BuildControl__control239

        __ctrl.Add(__ctrl30)

        Dim __ctrl31 As Telerik.Web.UI.RadComboBoxItem

        __ctrl31 = Me.__BuildControl__control240

        __ctrl.Add(__ctrl31)

        Dim __ctrl32 As Telerik.Web.UI.RadComboBoxItem

        __ctrl32 = Me.__BuildControl__control241

        __ctrl.Add(__ctrl32)

        Dim __ctrl33 As Telerik.Web.UI.RadComboBoxItem

        __ctrl33 = Me.__BuildControl__control242

        __ctrl.Add(__ctrl33)

        Dim __ctrl34 As Telerik.Web.UI.RadComboBoxItem

        __ctrl34 = Me.__BuildControl__control243

        __ctrl.Add(__ctrl34)

        Dim __ctrl35 As Telerik.Web.UI.RadComboBoxItem

        __ctrl35 = Me.__BuildControl__control244

        __ctrl.Add(__ctrl35)

        Dim __ctrl36 As Telerik.Web.UI.RadComboBoxItem

        __ctrl36 = Me.__BuildControl__control245

        __ctrl.Add(__ctrl36)

        Dim __ctrl37 As Telerik.Web.UI.RadComboBoxItem

        __ctrl37 = Me.__BuildControl__control246

        __ctrl.Add(__ctrl37)

        Dim __ctrl38 As Telerik.Web.UI.RadComboBoxItem

        __ctrl38 = Me.__BuildControl__control247

        __ctrl.Add(__ctrl38)

        Dim __ctrl39 As Telerik.Web.UI.RadComboBoxItem

        __ctrl39 = Me.__BuildControl__control248

        __ctrl.Add(__ctrl39)

        Dim __ctrl40 As Telerik.Web.UI.RadComboBoxItem

        __ctrl40 = Me.__BuildControl__control249

        __ctrl.Add(__ctrl40)

        Dim __ctrl41 As Telerik.Web.UI.RadComboBoxItem

        __ctrl41 = Me.__BuildControl__control250

        __ctrl.Add(__ctrl41)

        Dim __ctrl42 As Telerik.Web.UI.RadComboBoxItem

        __ctrl42 = Me.__BuildControl__control251

        __ctrl.Add(__ctrl42)

        Dim __ctrl43 As Telerik.Web.UI.RadComboBoxItem

        __ctrl43 = Me.__BuildControl__control252

        __ctrl.Add(__ctrl43)

        Dim __ctrl44 As Telerik.Web.UI.RadComboBoxItem

        __ctrl44 = Me.__BuildControl__control253

        __ctrl.Add(__ctrl44)

        Dim __ctrl45 As Telerik.Web.UI.RadComboBoxItem

        __ctrl45 = Me.__BuildControl__control254

        __ctrl.Add(__ctrl45)

        Dim __ctrl46 As Telerik.Web.UI.RadComboBoxItem

        __ctrl46 = Me.__BuildControl__control255

        __ctrl.Add(__ctrl46)

        Dim __ctrl47 As Telerik.Web.UI.RadComboBoxItem

        __ctrl47 = Me.__BuildControl__control256

        __ctrl.Add(__ctrl47)

        Dim __ctrl48 As Telerik.Web.UI.RadComboBoxItem

        __ctrl48 = Me.__BuildControl__control257

        __ctrl.Add(__ctrl48)

        Dim __ctrl49 As Telerik.Web.UI.RadComboBoxItem

        __ctrl49 = Me.__BuildControl__control258

        __ctrl.Add(__ctrl49)

        Dim __ctrl50 As Telerik.Web.UI.RadComboBoxItem

        ' __ctrl50 comes from control259 (50 + 209), so it is the fiftieth entry, at index 49. The
        ' same arithmetic holds for every pair in this method.
        __ctrl50 = Me.__BuildControl__control259

        __ctrl.Add(__ctrl50)

        Dim __ctrl51 As Telerik.Web.UI.RadComboBoxItem

        __ctrl51 = Me.__BuildControl__control260

        __ctrl.Add(__ctrl51)

        Dim __ctrl52 As Telerik.Web.UI.RadComboBoxItem

        __ctrl52 = Me.__BuildControl__control261

        __ctrl.Add(__ctrl52)

        Dim __ctrl53 As Telerik.Web.UI.RadComboBoxItem

        __ctrl53 = Me.__BuildControl__control262

        __ctrl.Add(__ctrl53)

        Dim __ctrl54 As Telerik.Web.UI.RadComboBoxItem

        __ctrl54 = Me.__BuildControl__control263

        __ctrl.Add(__ctrl54)

        Dim __ctrl55 As Telerik.Web.UI.RadComboBoxItem

        __ctrl55 = Me.__BuildControl__control264

        __ctrl.Add(__ctrl55)

        Dim __ctrl56 As Telerik.Web.UI.RadComboBoxItem

        __ctrl56 = Me.__BuildControl__control265

        __ctrl.Add(__ctrl56)

        Dim __ctrl57 As Telerik.Web.UI.RadComboBoxItem

        __ctrl57 = Me.__BuildControl__control266

        __ctrl.Add(__ctrl57)

        Dim __ctrl58 As Telerik.Web.UI.RadComboBoxItem

        __ctrl58 = Me.__BuildControl__control267

        __ctrl.Add(__ctrl58)

        Dim __ctrl59 As Telerik.Web.UI.RadComboBoxItem

        __ctrl59 = Me.__BuildControl__control268

        __ctrl.Add(__ctrl59)

        Dim __ctrl60 As Telerik.Web.UI.RadComboBoxItem

        __ctrl60 = Me.__BuildControl__control269

        __ctrl.Add(__ctrl60)

        Dim __ctrl61 As Telerik.Web.UI.RadComboBoxItem

        __ctrl61 = Me.__BuildControl__control270

        __ctrl.Add(__ctrl61)

        Dim __ctrl62 As Telerik.Web.UI.RadComboBoxItem

        __ctrl62 = Me.__BuildControl__control271

        __ctrl.Add(__ctrl62)

        Dim __ctrl63 As Telerik.Web.UI.RadComboBoxItem

        __ctrl63 = Me.__BuildControl__control272

        __ctrl.Add(__ctrl63)

        Dim __ctrl64 As Telerik.Web.UI.RadComboBoxItem

        __ctrl64 = Me.__BuildControl__control273

        __ctrl.Add(__ctrl64)

        Dim __ctrl65 As Telerik.Web.UI.RadComboBoxItem

        __ctrl65 = Me.__BuildControl__control274

        __ctrl.Add(__ctrl65)

        Dim __ctrl66 As Telerik.Web.UI.RadComboBoxItem

        __ctrl66 = Me.__BuildControl__control275

        __ctrl.Add(__ctrl66)

        Dim __ctrl67 As Telerik.Web.UI.RadComboBoxItem

        __ctrl67 = Me.__BuildControl__control276

        __ctrl.Add(__ctrl67)

        Dim __ctrl68 As Telerik.Web.UI.RadComboBoxItem

        __ctrl68 = Me.__BuildControl__control277

        __ctrl.Add(__ctrl68)

        Dim __ctrl69 As Telerik.Web.UI.RadComboBoxItem

        __ctrl69 = Me.__BuildControl__control278

        __ctrl.Add(__ctrl69)

        Dim __ctrl70 As Telerik.Web.UI.RadComboBoxItem

        __ctrl70 = Me.__BuildControl__control279

        __ctrl.Add(__ctrl70)

        Dim __ctrl71 As Telerik.Web.UI.RadComboBoxItem

        __ctrl71 = Me.__BuildControl__control280

        __ctrl.Add(__ctrl71)

        Dim __ctrl72 As Telerik.Web.UI.RadComboBoxItem

        __ctrl72 = Me.__BuildControl__control281

        __ctrl.Add(__ctrl72)

        Dim __ctrl73 As Telerik.Web.UI.RadComboBoxItem

        __ctrl73 = Me.__BuildControl__control282

        __ctrl.Add(__ctrl73)

        Dim __ctrl74 As Telerik.Web.UI.RadComboBoxItem

        __ctrl74 = Me.__BuildControl__control283

        __ctrl.Add(__ctrl74)

        Dim __ctrl75 As Telerik.Web.UI.RadComboBoxItem

        __ctrl75 = Me.__BuildControl__control284

        __ctrl.Add(__ctrl75)

        Dim __ctrl76 As Telerik.Web.UI.RadComboBoxItem

        __ctrl76 = Me.__BuildControl__control285

        __ctrl.Add(__ctrl76)

        Dim __ctrl77 As Telerik.Web.UI.RadComboBoxItem

        __ctrl77 = Me.__BuildControl__control286

        __ctrl.Add(__ctrl77)

        Dim __ctrl78 As Telerik.Web.UI.RadComboBoxItem

        __ctrl78 = Me.__BuildControl__control287

        __ctrl.Add(__ctrl78)

        Dim __ctrl79 As Telerik.Web.UI.RadComboBoxItem

        __ctrl79 = Me.__BuildControl__control288

        __ctrl.Add(__ctrl79)

        Dim __ctrl80 As Telerik.Web.UI.RadComboBoxItem

        __ctrl80 = Me.__BuildControl__control289

        __ctrl.Add(__ctrl80)

        Dim __ctrl81 As Telerik.Web.UI.RadComboBoxItem

        __ctrl81 = Me.__BuildControl__control290

        __ctrl.Add(__ctrl81)

        Dim __ctrl82 As Telerik.Web.UI.RadComboBoxItem

        __ctrl82 = Me.__BuildControl__control291

        __ctrl.Add(__ctrl82)

        Dim __ctrl83 As Telerik.Web.UI.RadComboBoxItem

        __ctrl83 = Me.__BuildControl__control292

        __ctrl.Add(__ctrl83)

        Dim __ctrl84 As Telerik.Web.UI.RadComboBoxItem

        __ctrl84 = Me.__BuildControl__control293

        __ctrl.Add(__ctrl84)

        Dim __ctrl85 As Telerik.Web.UI.RadComboBoxItem

        __ctrl85 = Me.__BuildControl__control294

        __ctrl.Add(__ctrl85)

        Dim __ctrl86 As Telerik.Web.UI.RadComboBoxItem

        __ctrl86 = Me.__BuildControl__control295

        __ctrl.Add(__ctrl86)

        Dim __ctrl87 As Telerik.Web.UI.RadComboBoxItem

        __ctrl87 = Me.__BuildControl__control296

        __ctrl.Add(__ctrl87)

        Dim __ctrl88 As Telerik.Web.UI.RadComboBoxItem

        __ctrl88 = Me.__BuildControl__control297

        __ctrl.Add(__ctrl88)

        Dim __ctrl89 As Telerik.Web.UI.RadComboBoxItem

        __ctrl89 = Me.__BuildControl__control298

        __ctrl.Add(__ctrl89)

        Dim __ctrl90 As Telerik.Web.UI.RadComboBoxItem

        __ctrl90 = Me.__BuildControl__control299

        __ctrl.Add(__ctrl90)

        Dim __ctrl91 As Telerik.Web.UI.RadComboBoxItem

        __ctrl91 = Me.__BuildControl__control300

        __ctrl.Add(__ctrl91)

        Dim __ctrl92 As Telerik.Web.UI.RadComboBoxItem

        __ctrl92 = Me.__BuildControl__control301

        __ctrl.Add(__ctrl92)

        Dim __ctrl93 As Telerik.Web.UI.RadComboBoxItem

        __ctrl93 = Me.__BuildControl__control302

        __ctrl.Add(__ctrl93)

        Dim __ctrl94 As Telerik.Web.UI.RadComboBoxItem

        __ctrl94 = Me.__BuildControl__control303

        __ctrl.Add(__ctrl94)

        Dim __ctrl95 As Telerik.Web.UI.RadComboBoxItem

        __ctrl95 = Me.__BuildControl__control304

        __ctrl.Add(__ctrl95)

        Dim __ctrl96 As Telerik.Web.UI.RadComboBoxItem

        __ctrl96 = Me.__BuildControl__control305

        __ctrl.Add(__ctrl96)

        Dim __ctrl97 As Telerik.Web.UI.RadComboBoxItem

        __ctrl97 = Me.__BuildControl__control306

        __ctrl.Add(__ctrl97)

        Dim __ctrl98 As Telerik.Web.UI.RadComboBoxItem

        __ctrl98 = Me.__BuildControl__control307

        __ctrl.Add(__ctrl98)

        Dim __ctrl99 As Telerik.Web.UI.RadComboBoxItem

        __ctrl99 = Me.__BuildControl__control308

        __ctrl.Add(__ctrl99)

        Dim __ctrl100 As Telerik.Web.UI.RadComboBoxItem

        ' After this Add the collection holds 100 entries. __ctrl100 comes from control309 and
        ' sits at index 99.
        __ctrl100 = Me.__BuildControl__control309

        __ctrl.Add(__ctrl100)

        Dim __ctrl101 As Telerik.Web.UI.RadComboBoxItem

        __ctrl101 = Me.__BuildControl__control310

        __ctrl.Add(__ctrl101)

        Dim __ctrl102 As Telerik.Web.UI.RadComboBoxItem

        __ctrl102 = Me.__BuildControl__control311

        __ctrl.Add(__ctrl102)

        Dim __ctrl103 As Telerik.Web.UI.RadComboBoxItem

        __ctrl103 = Me.__BuildControl__control312

        __ctrl.Add(__ctrl103)

        Dim __ctrl104 As Telerik.Web.UI.RadComboBoxItem

        __ctrl104 = Me.__BuildControl__control313

        __ctrl.Add(__ctrl104)

        Dim __ctrl105 As Telerik.Web.UI.RadComboBoxItem

        __ctrl105 = Me.__BuildControl__control314

        __ctrl.Add(__ctrl105)

        Dim __ctrl106 As Telerik.Web.UI.RadComboBoxItem

        __ctrl106 = Me.__BuildControl__control315

        __ctrl.Add(__ctrl106)

        Dim __ctrl107 As Telerik.Web.UI.RadComboBoxItem

        __ctrl107 = Me.__BuildControl__control316

        __ctrl.Add(__ctrl107)

        Dim __ctrl108 As Telerik.Web.UI.RadComboBoxItem

        __ctrl108 = Me.__BuildControl__control317

        __ctrl.Add(__ctrl108)

        Dim __ctrl109 As Telerik.Web.UI.RadComboBoxItem

        __ctrl109 = Me.__BuildControl__control318

        __ctrl.Add(__ctrl109)

        Dim __ctrl110 As Telerik.Web.UI.RadComboBoxItem

        __ctrl110 = Me.__BuildControl__control319

        __ctrl.Add(__ctrl110)

        Dim __ctrl111 As Telerik.Web.UI.RadComboBoxItem

        __ctrl111 = Me.__BuildControl__control320

        __ctrl.Add(__ctrl111)

        Dim __ctrl112 As Telerik.Web.UI.RadComboBoxItem

        __ctrl112 = Me.__BuildControl__control321

        __ctrl.Add(__ctrl112)

        Dim __ctrl113 As Telerik.Web.UI.RadComboBoxItem

        __ctrl113 = Me.__BuildControl__control322

        __ctrl.Add(__ctrl113)

        Dim __ctrl114 As Telerik.Web.UI.RadComboBoxItem

        __ctrl114 = Me.__BuildControl__control323

        __ctrl.Add(__ctrl114)

        Dim __ctrl115 As Telerik.Web.UI.RadComboBoxItem

        __ctrl115 = Me.__BuildControl__control324

        __ctrl.Add(__ctrl115)

        Dim __ctrl116 As Telerik.Web.UI.RadComboBoxItem

        __ctrl116 = Me.__BuildControl__control325

        __ctrl.Add(__ctrl116)

        Dim __ctrl117 As Telerik.Web.UI.RadComboBoxItem

        __ctrl117 = Me.__BuildControl__control326

        __ctrl.Add(__ctrl117)

        Dim __ctrl118 As Telerik.Web.UI.RadComboBoxItem

        __ctrl118 = Me.__BuildControl__control327

        __ctrl.Add(__ctrl118)

        Dim __ctrl119 As Telerik.Web.UI.RadComboBoxItem

        __ctrl119 = Me.__BuildControl__control328

        __ctrl.Add(__ctrl119)

        Dim __ctrl120 As Telerik.Web.UI.RadComboBoxItem

        __ctrl120 = Me.__BuildControl__control329

        __ctrl.Add(__ctrl120)

        Dim __ctrl121 As Telerik.Web.UI.RadComboBoxItem

        __ctrl121 = Me.__BuildControl__control330

        __ctrl.Add(__ctrl121)

        Dim __ctrl122 As Telerik.Web.UI.RadComboBoxItem

        __ctrl122 = Me.__BuildControl__control331

        __ctrl.Add(__ctrl122)

        Dim __ctrl123 As Telerik.Web.UI.RadComboBoxItem

        __ctrl123 = Me.__BuildControl__control332

        __ctrl.Add(__ctrl123)

        Dim __ctrl124 As Telerik.Web.UI.RadComboBoxItem

        __ctrl124 = Me.__BuildControl__control333

        __ctrl.Add(__ctrl124)

        Dim __ctrl125 As Telerik.Web.UI.RadComboBoxItem

        __ctrl125 = Me.__BuildControl__control334

        __ctrl.Add(__ctrl125)

        Dim __ctrl126 As Telerik.Web.UI.RadComboBoxItem

        __ctrl126 = Me.__BuildControl__control335

        __ctrl.Add(__ctrl126)

        Dim __ctrl127 As Telerik.Web.UI.RadComboBoxItem

        __ctrl127 = Me.__BuildControl__control336

        __ctrl.Add(__ctrl127)

        Dim __ctrl128 As Telerik.Web.UI.RadComboBoxItem

        __ctrl128 = Me.__BuildControl__control337

        __ctrl.Add(__ctrl128)

        Dim __ctrl129 As Telerik.Web.UI.RadComboBoxItem

        __ctrl129 = Me.__BuildControl__control338

        __ctrl.Add(__ctrl129)

        Dim __ctrl130 As Telerik.Web.UI.RadComboBoxItem

        __ctrl130 = Me.__BuildControl__control339

        __ctrl.Add(__ctrl130)

        Dim __ctrl131 As Telerik.Web.UI.RadComboBoxItem

        __ctrl131 = Me.__BuildControl__control340

        __ctrl.Add(__ctrl131)

        Dim __ctrl132 As Telerik.Web.UI.RadComboBoxItem

        __ctrl132 = Me.__BuildControl__control341

        __ctrl.Add(__ctrl132)

        Dim __ctrl133 As Telerik.Web.UI.RadComboBoxItem

        __ctrl133 = Me.__BuildControl__control342

        __ctrl.Add(__ctrl133)

        Dim __ctrl134 As Telerik.Web.UI.RadComboBoxItem

        __ctrl134 = Me.__BuildControl__control343

        __ctrl.Add(__ctrl134)

        Dim __ctrl135 As Telerik.Web.UI.RadComboBoxItem

        __ctrl135 = Me.__BuildControl__control344

        __ctrl.Add(__ctrl135)

        Dim __ctrl136 As Telerik.Web.UI.RadComboBoxItem

        __ctrl136 = Me.__BuildControl__control345

        __ctrl.Add(__ctrl136)

        Dim __ctrl137 As Telerik.Web.UI.RadComboBoxItem

        __ctrl137 = Me.__BuildControl__control346

        __ctrl.Add(__ctrl137)

        Dim __ctrl138 As Telerik.Web.UI.RadComboBoxItem

        __ctrl138 = Me.__BuildControl__control347

        __ctrl.Add(__ctrl138)

        Dim __ctrl139 As Telerik.Web.UI.RadComboBoxItem

        __ctrl139 = Me.__BuildControl__control348

        __ctrl.Add(__ctrl139)

        Dim __ctrl140 As Telerik.Web.UI.RadComboBoxItem

        __ctrl140 = Me.__BuildControl__control349

        __ctrl.Add(__ctrl140)

        Dim __ctrl141 As Telerik.Web.UI.RadComboBoxItem

        __ctrl141 = Me.__BuildControl__control350

        __ctrl.Add(__ctrl141)

        Dim __ctrl142 As Telerik.Web.UI.RadComboBoxItem

        __ctrl142 = Me.__BuildControl__control351

        __ctrl.Add(__ctrl142)

        Dim __ctrl143 As Telerik.Web.UI.RadComboBoxItem

        __ctrl143 = Me.__BuildControl__control352

        __ctrl.Add(__ctrl143)

        Dim __ctrl144 As Telerik.Web.UI.RadComboBoxItem

        __ctrl144 = Me.__BuildControl__control353

        __ctrl.Add(__ctrl144)

        Dim __ctrl145 As Telerik.Web.UI.RadComboBoxItem

        __ctrl145 = Me.__BuildControl__control354

        __ctrl.Add(__ctrl145)

        Dim __ctrl146 As Telerik.Web.UI.RadComboBoxItem

        __ctrl146 = Me.__BuildControl__control355

        __ctrl.Add(__ctrl146)

        Dim __ctrl147 As Telerik.Web.UI.RadComboBoxItem

        __ctrl147 = Me.__BuildControl__control356

        __ctrl.Add(__ctrl147)

        Dim __ctrl148 As Telerik.Web.UI.RadComboBoxItem

        __ctrl148 = Me.__BuildControl__control357

        __ctrl.Add(__ctrl148)

        Dim __ctrl149 As Telerik.Web.UI.RadComboBoxItem

        __ctrl149 = Me.__BuildControl__control358

        __ctrl.Add(__ctrl149)

        Dim __ctrl150 As Telerik.Web.UI.RadComboBoxItem

        ' __ctrl150 comes from control359 and sits at index 149. A new build and add pair placed
        ' above this line would push this entry and every later one down by one position.
        __ctrl150 = Me.__BuildControl__control359

        __ctrl.Add(__ctrl150)

        Dim __ctrl151 As Telerik.Web.UI.RadComboBoxItem

        __ctrl151 = Me.__BuildControl__control360

        __ctrl.Add(__ctrl151)

        Dim __ctrl152 As Telerik.Web.UI.RadComboBoxItem

        __ctrl152 = Me.__BuildControl__control361

        __ctrl.Add(__ctrl152)

        Dim __ctrl153 As Telerik.Web.UI.RadComboBoxItem

        __ctrl153 = Me.__BuildControl__control362

        __ctrl.Add(__ctrl153)

        Dim __ctrl154 As Telerik.Web.UI.RadComboBoxItem

        __ctrl154 = Me.__BuildControl__control363

        __ctrl.Add(__ctrl154)

        Dim __ctrl155 As Telerik.Web.UI.RadComboBoxItem

        __ctrl155 = Me.__BuildControl__control364

        __ctrl.Add(__ctrl155)

        Dim __ctrl156 As Telerik.Web.UI.RadComboBoxItem

        __ctrl156 = Me.__BuildControl__control365

        __ctrl.Add(__ctrl156)

        Dim __ctrl157 As Telerik.Web.UI.RadComboBoxItem

        __ctrl157 = Me.__BuildControl__control366

        __ctrl.Add(__ctrl157)

        Dim __ctrl158 As Telerik.Web.UI.RadComboBoxItem

        __ctrl158 = Me.__BuildControl__control367

        __ctrl.Add(__ctrl158)

        Dim __ctrl159 As Telerik.Web.UI.RadComboBoxItem

        __ctrl159 = Me.__BuildControl__control368

        __ctrl.Add(__ctrl159)

        Dim __ctrl160 As Telerik.Web.UI.RadComboBoxItem

        __ctrl160 = Me.__BuildControl__control369

        __ctrl.Add(__ctrl160)

        Dim __ctrl161 As Telerik.Web.UI.RadComboBoxItem

        __ctrl161 = Me.__BuildControl__control370

        __ctrl.Add(__ctrl161)

        Dim __ctrl162 As Telerik.Web.UI.RadComboBoxItem

        __ctrl162 = Me.__BuildControl__control371

        __ctrl.Add(__ctrl162)

        Dim __ctrl163 As Telerik.Web.UI.RadComboBoxItem

        __ctrl163 = Me.__BuildControl__control372

        __ctrl.Add(__ctrl163)

        Dim __ctrl164 As Telerik.Web.UI.RadComboBoxItem

        __ctrl164 = Me.__BuildControl__control373

        __ctrl.Add(__ctrl164)

        Dim __ctrl165 As Telerik.Web.UI.RadComboBoxItem

        __ctrl165 = Me.__BuildControl__control374

        __ctrl.Add(__ctrl165)

        Dim __ctrl166 As Telerik.Web.UI.RadComboBoxItem

        __ctrl166 = Me.__BuildControl__control375

        __ctrl.Add(__ctrl166)

        Dim __ctrl167 As Telerik.Web.UI.RadComboBoxItem

        __ctrl167 = Me.__BuildControl__control376

        __ctrl.Add(__ctrl167)

        Dim __ctrl168 As Telerik.Web.UI.RadComboBoxItem

        __ctrl168 = Me.__BuildControl__control377

        __ctrl.Add(__ctrl168)

        Dim __ctrl169 As Telerik.Web.UI.RadComboBoxItem

        __ctrl169 = Me.__BuildControl__control378

        __ctrl.Add(__ctrl169)

        Dim __ctrl170 As Telerik.Web.UI.RadComboBoxItem

        __ctrl170 = Me.__BuildControl__control379

        __ctrl.Add(__ctrl170)

        Dim __ctrl171 As Telerik.Web.UI.RadComboBoxItem

        __ctrl171 = Me.__BuildControl__control380

        __ctrl.Add(__ctrl171)

        Dim __ctrl172 As Telerik.Web.UI.RadComboBoxItem

        __ctrl172 = Me.__BuildControl__control381

        __ctrl.Add(__ctrl172)

        Dim __ctrl173 As Telerik.Web.UI.RadComboBoxItem

        __ctrl173 = Me.__BuildControl__control382

        __ctrl.Add(__ctrl173)

        Dim __ctrl174 As Telerik.Web.UI.RadComboBoxItem

        __ctrl174 = Me.__BuildControl__control383

        __ctrl.Add(__ctrl174)

        Dim __ctrl175 As Telerik.Web.UI.RadComboBoxItem

        __ctrl175 = Me.__BuildControl__control384

        __ctrl.Add(__ctrl175)

        Dim __ctrl176 As Telerik.Web.UI.RadComboBoxItem

        __ctrl176 = Me.__BuildControl__control385

        __ctrl.Add(__ctrl176)

        Dim __ctrl177 As Telerik.Web.UI.RadComboBoxItem

        __ctrl177 = Me.__BuildControl__control386

        __ctrl.Add(__ctrl177)

        Dim __ctrl178 As Telerik.Web.UI.RadComboBoxItem

        __ctrl178 = Me.__BuildControl__control387

        __ctrl.Add(__ctrl178)

        Dim __ctrl179 As Telerik.Web.UI.RadComboBoxItem

        __ctrl179 = Me.__BuildControl__control388

        __ctrl.Add(__ctrl179)

        Dim __ctrl180 As Telerik.Web.UI.RadComboBoxItem

        __ctrl180 = Me.__BuildControl__control389

        __ctrl.Add(__ctrl180)

        Dim __ctrl181 As Telerik.Web.UI.RadComboBoxItem

        __ctrl181 = Me.__BuildControl__control390

        __ctrl.Add(__ctrl181)

        Dim __ctrl182 As Telerik.Web.UI.RadComboBoxItem

        __ctrl182 = Me.__BuildControl__control391

        __ctrl.Add(__ctrl182)

        Dim __ctrl183 As Telerik.Web.UI.RadComboBoxItem

        __ctrl183 = Me.__BuildControl__control392

        __ctrl.Add(__ctrl183)

        Dim __ctrl184 As Telerik.Web.UI.RadComboBoxItem

        __ctrl184 = Me.__BuildControl__control393

        __ctrl.Add(__ctrl184)

        Dim __ctrl185 As Telerik.Web.UI.RadComboBoxItem

        __ctrl185 = Me.__BuildControl__control394

        __ctrl.Add(__ctrl185)

        Dim __ctrl186 As Telerik.Web.UI.RadComboBoxItem

        __ctrl186 = Me.__BuildControl__control395

        __ctrl.Add(__ctrl186)

        Dim __ctrl187 As Telerik.Web.UI.RadComboBoxItem

        __ctrl187 = Me.__BuildControl__control396

        __ctrl.Add(__ctrl187)

        Dim __ctrl188 As Telerik.Web.UI.RadComboBoxItem

        __ctrl188 = Me.__BuildControl__control397

        __ctrl.Add(__ctrl188)

        Dim __ctrl189 As Telerik.Web.UI.RadComboBoxItem

        __ctrl189 = Me.__BuildControl__control398

        __ctrl.Add(__ctrl189)

        Dim __ctrl190 As Telerik.Web.UI.RadComboBoxItem

        __ctrl190 = Me.__BuildControl__control399

        __ctrl.Add(__ctrl190)

        Dim __ctrl191 As Telerik.Web.UI.RadComboBoxItem

        __ctrl191 = Me.__BuildControl__control400

        __ctrl.Add(__ctrl191)

        Dim __ctrl192 As Telerik.Web.UI.RadComboBoxItem

        __ctrl192 = Me.__BuildControl__control401

        __ctrl.Add(__ctrl192)

        Dim __ctrl193 As Telerik.Web.UI.RadComboBoxItem

        __ctrl193 = Me.__BuildControl__control402

        __ctrl.Add(__ctrl193)

        Dim __ctrl194 As Telerik.Web.UI.RadComboBoxItem

        __ctrl194 = Me.__BuildControl__control403

        __ctrl.Add(__ctrl194)

        Dim __ctrl195 As Telerik.Web.UI.RadComboBoxItem

        __ctrl195 = Me.__BuildControl__control404

        __ctrl.Add(__ctrl195)

        Dim __ctrl196 As Telerik.Web.UI.RadComboBoxItem

        __ctrl196 = Me.__BuildControl__control405

        __ctrl.Add(__ctrl196)

        Dim __ctrl197 As Telerik.Web.UI.RadComboBoxItem

        __ctrl197 = Me.__BuildControl__control406

        __ctrl.Add(__ctrl197)

        Dim __ctrl198 As Telerik.Web.UI.RadComboBoxItem

        __ctrl198 = Me.__BuildControl__control407

        __ctrl.Add(__ctrl198)

        Dim __ctrl199 As Telerik.Web.UI.RadComboBoxItem

        __ctrl199 = Me.__BuildControl__control408

        __ctrl.Add(__ctrl199)

        Dim __ctrl200 As Telerik.Web.UI.RadComboBoxItem

        ' __ctrl200 comes from control409 at index 199, the second-to-last entry.
        __ctrl200 = Me.__BuildControl__control409

        __ctrl.Add(__ctrl200)

        Dim __ctrl201 As Telerik.Web.UI.RadComboBoxItem

        __ctrl201 = Me.__BuildControl__control410

        ' This is the last entry, index 200, so the collection ends with 201 items if it started
        ' empty. The 300-pixel MaxHeight set on RDPKeyboard keeps a list this long scrollable.
        __ctrl.Add(__ctrl201)

    End Sub

    ''' <summary>
    ''' Creates the RDPKeyboard drop-down, sets its skin, size and inline style, and fills it
    ''' through __BuildControl__control209. __BuildControlMiscellaneousPage then adds it as the 52nd
    ''' of that tab's 53 children. The steps run in a fixed order: assign the page field, apply the
    ''' stylesheet skin, set the ID and properties, add the items, record trace data, and return.
    ''' </summary>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRDPKeyboard() As Telerik.Web.UI.RadComboBox

        Dim __ctrl As Telerik.Web.UI.RadComboBox

        __ctrl = New Telerik.Web.UI.RadComboBox

        ' The field is assigned before any configuration, so Me.RDPKeyboard points to this exact
        ' instance during the rest of the build. Each call replaces the field with a new combo
        ' box.
        Me.RDPKeyboard = __ctrl
        ' The page's stylesheet skin is applied before the explicit settings below, so those
        ' assignments override any values the skin supplies. Moving this call after them would let
        ' the skin's values win.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The control's posted data and client identity are derived from this ID within its naming
        ' container. Renaming it changes how a posted selection is matched back to the control.
        __ctrl.ID = "RDPKeyboard"

        ' "Metro" is assigned to the Telerik control's own Skin property. It is independent of the
        ' ASP.NET stylesheet skin applied above.
        __ctrl.Skin = "Metro"

        ' With CausesValidation off, a post back raised by this combo does not run the page's
        ' validators first.
        __ctrl.CausesValidation = False

        ' Gives the combo a fixed width of 330 pixels instead of sizing it to its content.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(330.0R, System.Web.UI.WebControls.UnitType.Pixel)

        ' MaxHeight caps the drop-down at 300 pixels. A list of 201 items therefore scrolls inside
        ' that height instead of stretching down the page.
        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)

        ' The style goes through IAttributeAccessor, so it is written as a raw attribute on the
        ' rendered element rather than through the typed Style properties. A 5-pixel top padding
        ' is the only inline style this builder sets.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")

        ' The items are added only after the size and style are set. The builder fills the combo's
        ' own Items collection in place rather than returning a new collection.
        Me.__BuildControl__control209(__ctrl.Items)

        ' Passes the finished, populated combo to the page-inspector trace hook. As with other
        ' server controls here, the last argument is False.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 34613, 21478, False)

        ' Returns the populated combo to __BuildControlMiscellaneousPage, which adds it as a child
        ' of the tab.
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the static markup added directly after the RDPKeyboard combo: a line break, a closing
    ''' div tag, trailing spaces, and indentation for the next line. A LiteralControl renders its
    ''' text as is, so the tag reaches the browser without encoding.
    ''' </summary>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control411() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' Each line break is a ChrW(13) and ChrW(10) pair (carriage return and line feed), so the
        ' rendered HTML keeps its line breaks and indentation. The leading empty string only
        ' starts the concatenation.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </div>                                                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")

        ' Literal controls here pass True as the last trace argument, while server controls such
        ' as RDPKeyboard and ChooseColorTheme pass False.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 56091, 122, True)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the Miscellaneous tab as a RadPageView and adds 53 children in a fixed order: 27
    ''' literals, 7 Labels, 9 alert Images and 10 inputs (4 radio lists and 6 combo boxes). Most
    ''' settings follow the same run: literal, Label, literal, alert Image, literal, input.
    ''' RadioButtonList1, LocaleComboBox and RDPKeyboard have no Label in this list. RDPKeyboard is
    ''' the only input without an alert Image before it.
    ''' </summary>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlMiscellaneousPage() As Telerik.Web.UI.RadPageView

        Dim __ctrl As Telerik.Web.UI.RadPageView

        __ctrl = New Telerik.Web.UI.RadPageView

        ' The field is assigned before the children are built, so Me.MiscellaneousPage already
        ' refers to this view while its contents are added.
        Me.MiscellaneousPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MiscellaneousPage"

        ' Children are added through IParserAccessor.AddParsedSubObject, the same entry point the
        ' page parser uses for nested markup. The default Control implementation appends each
        ' child to Controls, so the call order below is the render order. A child's zero-based
        ' index is its local suffix minus one.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.LiteralControl

        ' The first child is literal markup. It is followed by PasswordVisibilityAlert and
        ' RadioButtonList1, the first setting, which has no Label.
        __ctrl1 = Me.__BuildControl__control138
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.Image

        ' Alert image for the first setting. Only the literal added next separates it from
        ' RadioButtonList1.
        __ctrl2 = Me.__BuildControlPasswordVisibilityAlert
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl

        __ctrl3 = Me.__BuildControl__control139
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.WebControls.RadioButtonList

        ' First input on the tab, at index 3.
        __ctrl4 = Me.__BuildControlRadioButtonList1
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl

        __ctrl5 = Me.__BuildControl__control143
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As System.Web.UI.WebControls.Label

        ' Label1 begins the second setting, whose alert image and AutoGenerateRadio input follow
        ' after literals.
        __ctrl6 = Me.__BuildControlLabel1
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.LiteralControl

        __ctrl7 = Me.__BuildControl__control144
        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As System.Web.UI.WebControls.Image

        __ctrl8 = Me.__BuildControlAutoGeneratePasswordAlert
        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As System.Web.UI.LiteralControl

        __ctrl9 = Me.__BuildControl__control145
        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As System.Web.UI.WebControls.RadioButtonList

        ' AutoGenerateRadio is the second radio list, at index 9.
        __ctrl10 = Me.__BuildControlAutoGenerateRadio
        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As System.Web.UI.LiteralControl

        __ctrl11 = Me.__BuildControl__control149
        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As System.Web.UI.WebControls.Label

        __ctrl12 = Me.__BuildControlLabel5
        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As System.Web.UI.LiteralControl

        __ctrl13 = Me.__BuildControl__control150
        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As System.Web.UI.WebControls.Image

        ' EnableSearchStickinessAlert, added after Label5, belongs to the EnableSearchStickiness
        ' input two children later.
        __ctrl14 = Me.__BuildControlEnableSearchStickinessAlert
        __parser.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As System.Web.UI.LiteralControl

        __ctrl15 = Me.__BuildControl__control151
        __parser.AddParsedSubObject(__ctrl15)

        Dim __ctrl16 As System.Web.UI.WebControls.RadioButtonList

        ' Third radio list, at index 15.
        __ctrl16 = Me.__BuildControlEnableSearchStickiness
        __parser.AddParsedSubObject(__ctrl16)

        Dim __ctrl17 As System.Web.UI.LiteralControl

        __ctrl17 = Me.__BuildControl__control155
        __parser.AddParsedSubObject(__ctrl17)

        Dim __ctrl18 As System.Web.UI.WebControls.Label

        __ctrl18 = Me.__BuildControlLabel2
        __parser.AddParsedSubObject(__ctrl18)

        Dim __ctrl19 As System.Web.UI.LiteralControl

        __ctrl19 = Me.__BuildControl__control156
        __parser.AddParsedSubObject(__ctrl19)

        Dim __ctrl20 As System.Web.UI.WebControls.Image

        ' ShowActionsToolbarAlert precedes the ShowActionsToolbar input added two children later.
        __ctrl20 = Me.__BuildControlShowActionsToolbarAlert
        __parser.AddParsedSubObject(__ctrl20)

        Dim __ctrl21 As System.Web.UI.LiteralControl

        __ctrl21 = Me.__BuildControl__control157
        __parser.AddParsedSubObject(__ctrl21)

        Dim __ctrl22 As System.Web.UI.WebControls.RadioButtonList

        ' ShowActionsToolbar is the last radio list on the tab. Every input after it is a
        ' RadComboBox.
        __ctrl22 = Me.__BuildControlShowActionsToolbar
        __parser.AddParsedSubObject(__ctrl22)

        Dim __ctrl23 As System.Web.UI.LiteralControl

        __ctrl23 = Me.__BuildControl__control162
        __parser.AddParsedSubObject(__ctrl23)

        Dim __ctrl24 As System.Web.UI.WebControls.Label

        __ctrl24 = Me.__BuildControlLabel4
        __parser.AddParsedSubObject(__ctrl24)

        Dim __ctrl25 As System.Web.UI.LiteralControl

        __ctrl25 = Me.__BuildControl__control163
        __parser.AddParsedSubObject(__ctrl25)

        Dim __ctrl26 As System.Web.UI.WebControls.Image

        ' SortPasswordListGridsAlert precedes the first combo box on the tab.
        __ctrl26 = Me.__BuildControlSortPasswordListGridsAlert
        __parser.AddParsedSubObject(__ctrl26)

        Dim __ctrl27 As System.Web.UI.LiteralControl

        __ctrl27 = Me.__BuildControl__control164
        __parser.AddParsedSubObject(__ctrl27)

        Dim __ctrl28 As Telerik.Web.UI.RadComboBox

        ' First combo box, at index 27. Its items come from its own builder.
        __ctrl28 = Me.__BuildControlSortPasswordListGrids
        __parser.AddParsedSubObject(__ctrl28)

        Dim __ctrl29 As System.Web.UI.LiteralControl

        __ctrl29 = Me.__BuildControl__control183
        __parser.AddParsedSubObject(__ctrl29)

        Dim __ctrl30 As System.Web.UI.WebControls.Label

        __ctrl30 = Me.__BuildControlLabel7
        __parser.AddParsedSubObject(__ctrl30)

        Dim __ctrl31 As System.Web.UI.LiteralControl

        __ctrl31 = Me.__BuildControl__control184
        __parser.AddParsedSubObject(__ctrl31)

        Dim __ctrl32 As System.Web.UI.WebControls.Image

        ' SortHomeFolderGridsAlert precedes the SortHomeFolderGrids combo two children later.
        __ctrl32 = Me.__BuildControlSortHomeFolderGridsAlert
        __parser.AddParsedSubObject(__ctrl32)

        Dim __ctrl33 As System.Web.UI.LiteralControl

        __ctrl33 = Me.__BuildControl__control185
        __parser.AddParsedSubObject(__ctrl33)

        Dim __ctrl34 As Telerik.Web.UI.RadComboBox

        ' Second combo box, at index 33.
        __ctrl34 = Me.__BuildControlSortHomeFolderGrids
        __parser.AddParsedSubObject(__ctrl34)

        Dim __ctrl35 As System.Web.UI.LiteralControl

        __ctrl35 = Me.__BuildControl__control194
        __parser.AddParsedSubObject(__ctrl35)

        Dim __ctrl36 As System.Web.UI.WebControls.Label

        __ctrl36 = Me.__BuildControlLabel3
        __parser.AddParsedSubObject(__ctrl36)

        Dim __ctrl37 As System.Web.UI.LiteralControl

        __ctrl37 = Me.__BuildControl__control195
        __parser.AddParsedSubObject(__ctrl37)

        Dim __ctrl38 As System.Web.UI.WebControls.Image

        ' DefaultPasswordListTemplateAlert precedes the DefaultPasswordListTemplate combo.
        __ctrl38 = Me.__BuildControlDefaultPasswordListTemplateAlert
        __parser.AddParsedSubObject(__ctrl38)

        Dim __ctrl39 As System.Web.UI.LiteralControl

        __ctrl39 = Me.__BuildControl__control196
        __parser.AddParsedSubObject(__ctrl39)

        Dim __ctrl40 As Telerik.Web.UI.RadComboBox

        ' Third combo box, at index 39.
        __ctrl40 = Me.__BuildControlDefaultPasswordListTemplate
        __parser.AddParsedSubObject(__ctrl40)

        Dim __ctrl41 As System.Web.UI.LiteralControl

        __ctrl41 = Me.__BuildControl__control200
        __parser.AddParsedSubObject(__ctrl41)

        Dim __ctrl42 As System.Web.UI.WebControls.Label

        __ctrl42 = Me.__BuildControlLabel8
        __parser.AddParsedSubObject(__ctrl42)

        Dim __ctrl43 As System.Web.UI.LiteralControl

        __ctrl43 = Me.__BuildControl__control201
        __parser.AddParsedSubObject(__ctrl43)

        Dim __ctrl44 As System.Web.UI.WebControls.Image

        ' DefaultPasswordListTemplatePermissionsAlert follows Label8 and precedes the combo of the
        ' same base name.
        __ctrl44 = Me.__BuildControlDefaultPasswordListTemplatePermissionsAlert
        __parser.AddParsedSubObject(__ctrl44)

        Dim __ctrl45 As System.Web.UI.LiteralControl

        __ctrl45 = Me.__BuildControl__control202
        __parser.AddParsedSubObject(__ctrl45)

        Dim __ctrl46 As Telerik.Web.UI.RadComboBox

        ' Fourth combo box, at index 45.
        __ctrl46 = Me.__BuildControlDefaultPasswordListTemplatePermissions
        __parser.AddParsedSubObject(__ctrl46)

        Dim __ctrl47 As System.Web.UI.LiteralControl

        ' This literal ends the permissions setting. The Locale setting that follows starts
        ' directly with its alert image and has no Label.
        __ctrl47 = Me.__BuildControl__control206
        __parser.AddParsedSubObject(__ctrl47)

        Dim __ctrl48 As System.Web.UI.WebControls.Image

        ' LocaleAlert precedes LocaleComboBox two children later.
        __ctrl48 = Me.__BuildControlLocaleAlert
        __parser.AddParsedSubObject(__ctrl48)

        Dim __ctrl49 As System.Web.UI.LiteralControl

        __ctrl49 = Me.__BuildControl__control207
        __parser.AddParsedSubObject(__ctrl49)

        Dim __ctrl50 As Telerik.Web.UI.RadComboBox

        ' Fifth combo box, at index 49.
        __ctrl50 = Me.__BuildControlLocaleComboBox
        __parser.AddParsedSubObject(__ctrl50)

        Dim __ctrl51 As System.Web.UI.LiteralControl

        __ctrl51 = Me.__BuildControl__control208
        __parser.AddParsedSubObject(__ctrl51)

        Dim __ctrl52 As Telerik.Web.UI.RadComboBox

        ' RDPKeyboard is added at index 51, after the literal from __BuildControl__control208,
        ' with no label or alert image of its own in this list.
        __ctrl52 = Me.__BuildControlRDPKeyboard
        __parser.AddParsedSubObject(__ctrl52)

        Dim __ctrl53 As System.Web.UI.LiteralControl

        ' The closing-div literal is the tab's last child, at index 52, so nothing else renders
        ' after it inside this view.
        __ctrl53 = Me.__BuildControl__control411
        __parser.AddParsedSubObject(__ctrl53)

        ' The trace hook runs only after all 53 children are attached, so it sees the complete
        ' tab.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 23525, 32710, False)

        ' Returns the filled page view to its caller, which places the whole tab in the page.
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds literal markup containing blank lines and two HTML comments: one marks the end of the
    ''' Miscellaneous tab and the other the start of the Color Theme tab. The literal renders as is,
    ''' so both comments appear in the page source sent to the browser.
    ''' </summary>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control412() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <!-- End of Miscellaneous Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         <!-- Beginning of Color Theme Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 56235, 157, True)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds literal markup that opens a div with 15-pixel padding and shows a bold prompt asking
    ''' the user to use the System Wide color theme or choose their own. It ends with a line break
    ''' and indentation. The div is left open by this literal.
    ''' </summary>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control413() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <div style=""padding: 15px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <strong>Use the System Wide color theme, or choose your own:</strong><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 56448, 284, True)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the first ChooseColorTheme option, with value "SystemWide" and display text "System
    ''' Wide". The value has no space, so code that reads SelectedValue must compare against
    ''' "SystemWide", not the display text.
    ''' </summary>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control415() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem()

        __ctrl.Value = "SystemWide"

        ' Selected is set when the option is built, so on a request with no posted state this
        ' radio button is the one checked. A posted selection restored later in the request can
        ' replace it.
        __ctrl.Selected = True

        __ctrl.Text = "System Wide"

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the second option, with value "MyOwn" and text "Choose My Own". It is not
    ''' preselected, so "SystemWide" is the only option that starts checked.
    ''' </summary>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control416() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem()

        __ctrl.Value = "MyOwn"

        __ctrl.Text = "Choose My Own"

        Return __ctrl

    End Function

    ''' <summary>
    ''' Fills the ChooseColorTheme item collection with the two options in order: SystemWide at
    ''' index 0 and MyOwn at index 1. The radio buttons render in that order. Swapping the two Add
    ''' calls would swap their positions without changing which option is preselected.
    ''' </summary>
    <DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control414(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As System.Web.UI.WebControls.ListItem

        __ctrl1 = Me.__BuildControl__control415


        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.ListItem

        __ctrl2 = Me.__BuildControl__control416


        __ctrl.Add(__ctrl2)

    End Sub

    ''' <summary>
    ''' Creates ChooseColorTheme, a two-option radio list laid out in one row, following the same
    ''' sequence as the other builders: assign the field, apply the skin, set the ID and properties,
    ''' add the items, trace, return.
    ''' </summary>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlChooseColorTheme() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As System.Web.UI.WebControls.RadioButtonList

        __ctrl = New System.Web.UI.WebControls.RadioButtonList
        Me.ChooseColorTheme = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ChooseColorTheme"

        ' With AutoPostBack on, changing the selection submits the form right away, so the server
        ' receives the new choice as soon as the user clicks rather than on the next submit.
        __ctrl.AutoPostBack = True

        ' Horizontal repeat direction places both radio buttons side by side on one row instead of
        ' stacking them.
        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal

        ' The two options are added after the post-back and layout settings. Since the items come
        ' from __BuildControl__control414, their order is fixed there.
        Me.__BuildControl__control414(__ctrl.Items)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 56732, 382, False)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds literal markup that opens a borderless table, a first cell aligned to the top, and a
    ''' 400 by 310 pixel fieldset with the legend "Base Color". It ends with an instruction sentence
    ''' followed by a non-breaking space. The table, cell and fieldset are left open by this
    ''' literal, and the trailing non-breaking space keeps the sentence from running into whatever
    ''' renders next.
    ''' </summary>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control417() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <table style=""border: 0px"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td style=""vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <fieldset style=""width: 400px; height: 310px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <legend class=""title"">Base Color</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    Please select the Base Color to use throughout Passwordstate.&nbsp;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 57114, 547, True)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Creates ColorThemeAlert1, an info icon with an explanatory tooltip. It is hidden when built,
    ''' and a hidden server control renders no markup at all. The icon and its tooltip therefore
    ''' reach the browser only if Visible is set to True later in the request.
    ''' </summary>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlColorThemeAlert1() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image
        Me.ColorThemeAlert1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ColorThemeAlert1"

        ' The "~/" prefix is resolved against the application root when the URL is rendered, so
        ' the icon path does not depend on which folder the page is served from.
        __ctrl.ImageUrl = "~/images/red-info-16.png"

        ' AbsBottom lines up the bottom of the icon with the lowest point of the surrounding text
        ' line.
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom

        __ctrl.Visible = False

        ' The tooltip says the setting is disabled because an administrator has set it. It renders
        ' as the image's title text and is only seen when the image is visible.
        __ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."

        ' Traces the image with False as the last argument, like the other server controls, before
        ' returning it to its caller.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 57661, 201, False)

        Return __ctrl

    End Function

End Class
End Namespace
