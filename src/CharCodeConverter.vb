Partial Public Class CharCodeConverter

    ''' <summary>
    ''' Each of these fields is Public and Shared, so there is a single copy for the whole
    ''' application domain, and any code that can see this class can read or overwrite it. None is
    ''' ReadOnly or Const, so a value read once may differ on a later read. Nothing here guards
    ''' reads and writes across threads.
    ''' </summary>
    Public Shared Code0001 As String
    ''' <summary>
    ''' Unlike the fields further down, this and every other CodeNNNN field has no initializer, so
    ''' it holds Nothing until some code assigns it. Members such as Length or Trim called on it
    ''' then throw a NullReferenceException. The Visual Basic Len function and an = "" comparison
    ''' treat Nothing as an empty string, so guard reads with one of those or with
    ''' String.IsNullOrEmpty.
    ''' </summary>
    Public Shared Code0002 As String
    Public Shared Code0003 As String
    Public Shared Code0004 As String
    Public Shared Code0005 As String
    Public Shared Code0006 As String
    Public Shared Code0007 As String
    Public Shared Code0008 As String
    Public Shared Code0009 As String
    Public Shared Code0010 As String
    Public Shared Code0011 As String
    Public Shared Code0012 As String
    Public Shared Code0013 As String
    Public Shared Code0014 As String
    Public Shared Code0015 As String
    Public Shared Code0016 As String
    Public Shared Code0017 As String
    Public Shared Code0018 As String
    Public Shared Code0019 As String
    Public Shared Code0020 As String
    Public Shared Code0021 As String
    Public Shared Code0022 As String
    Public Shared Code0023 As String
    Public Shared Code0024 As String
    Public Shared Code0025 As String
    Public Shared Code0026 As String
    Public Shared Code0027 As String
    Public Shared Code0028 As String
    Public Shared Code0029 As String
    Public Shared Code0030 As String
    Public Shared Code0031 As String
    Public Shared Code0032 As String
    Public Shared Code0033 As String
    Public Shared Code0034 As String
    Public Shared Code0035 As String
    Public Shared Code0036 As String
    Public Shared Code0037 As String
    Public Shared Code0038 As String
    Public Shared Code0039 As String
    Public Shared Code0040 As String
    ''' <summary>
    ''' The names run without a gap from Code0001 to Code1794, one field per number, so 1794 fields
    ''' share this pattern. Each is its own field rather than an array slot, so code cannot loop
    ''' over them by index. Reaching one by its number means building its name and looking it up by
    ''' reflection.
    ''' </summary>
    Public Shared Code0041 As String
    Public Shared Code0042 As String
    Public Shared Code0043 As String
    Public Shared Code0044 As String
    Public Shared Code0045 As String
    Public Shared Code0046 As String
    Public Shared Code0047 As String
    Public Shared Code0048 As String
    Public Shared Code0049 As String
    Public Shared Code0050 As String
    Public Shared Code0051 As String
    Public Shared Code0052 As String
    Public Shared Code0053 As String
    Public Shared Code0054 As String
    Public Shared Code0055 As String
    Public Shared Code0056 As String
    Public Shared Code0057 As String
    Public Shared Code0058 As String
    Public Shared Code0059 As String
    Public Shared Code0060 As String
    Public Shared Code0061 As String
    Public Shared Code0062 As String
    Public Shared Code0063 As String
    Public Shared Code0064 As String
    Public Shared Code0065 As String
    Public Shared Code0066 As String
    Public Shared Code0067 As String
    Public Shared Code0068 As String
    Public Shared Code0069 As String
    Public Shared Code0070 As String
    Public Shared Code0071 As String
    Public Shared Code0072 As String
    Public Shared Code0073 As String
    Public Shared Code0074 As String
    Public Shared Code0075 As String
    Public Shared Code0076 As String
    Public Shared Code0077 As String
    Public Shared Code0078 As String
    Public Shared Code0079 As String
    Public Shared Code0080 As String
    Public Shared Code0081 As String
    Public Shared Code0082 As String
    Public Shared Code0083 As String
    Public Shared Code0084 As String
    Public Shared Code0085 As String
    Public Shared Code0086 As String
    Public Shared Code0087 As String
    Public Shared Code0088 As String
    Public Shared Code0089 As String
    Public Shared Code0090 As String
    ''' <summary>
    ''' The name for number n is "Code" followed by n in four digits with leading zeros, the format
    ''' string "0000": n = 91 gives "Code0091" and n = 7 gives "Code0007". Looking such a name up
    ''' with Type.GetField needs BindingFlags.Public Or BindingFlags.Static, since these are Shared.
    ''' GetField returns Nothing for a name that does not exist, as for n = 0 or n = 1795.
    ''' </summary>
    Public Shared Code0091 As String
    Public Shared Code0092 As String
    Public Shared Code0093 As String
    Public Shared Code0094 As String
    Public Shared Code0095 As String
    Public Shared Code0096 As String
    Public Shared Code0097 As String
    Public Shared Code0098 As String
    Public Shared Code0099 As String
    Public Shared Code0100 As String
    Public Shared Code0101 As String
    Public Shared Code0102 As String
    Public Shared Code0103 As String
    Public Shared Code0104 As String
    Public Shared Code0105 As String
    Public Shared Code0106 As String
    Public Shared Code0107 As String
    Public Shared Code0108 As String
    Public Shared Code0109 As String
    Public Shared Code0110 As String
    Public Shared Code0111 As String
    Public Shared Code0112 As String
    Public Shared Code0113 As String
    Public Shared Code0114 As String
    Public Shared Code0115 As String
    Public Shared Code0116 As String
    Public Shared Code0117 As String
    Public Shared Code0118 As String
    Public Shared Code0119 As String
    Public Shared Code0120 As String
    Public Shared Code0121 As String
    Public Shared Code0122 As String
    Public Shared Code0123 As String
    Public Shared Code0124 As String
    Public Shared Code0125 As String
    Public Shared Code0126 As String
    Public Shared Code0127 As String
    Public Shared Code0128 As String
    Public Shared Code0129 As String
    Public Shared Code0130 As String
    Public Shared Code0131 As String
    Public Shared Code0132 As String
    Public Shared Code0133 As String
    Public Shared Code0134 As String
    Public Shared Code0135 As String
    Public Shared Code0136 As String
    Public Shared Code0137 As String
    Public Shared Code0138 As String
    Public Shared Code0139 As String
    Public Shared Code0140 As String
    Public Shared Code0141 As String
    Public Shared Code0142 As String
    Public Shared Code0143 As String
    Public Shared Code0144 As String
    Public Shared Code0145 As String
    Public Shared Code0146 As String
    Public Shared Code0147 As String
    Public Shared Code0148 As String
    Public Shared Code0149 As String
    Public Shared Code0150 As String
    Public Shared Code0151 As String
    Public Shared Code0152 As String
    Public Shared Code0153 As String
    Public Shared Code0154 As String
    Public Shared Code0155 As String
    Public Shared Code0156 As String
    Public Shared Code0157 As String
    Public Shared Code0158 As String
    Public Shared Code0159 As String
    Public Shared Code0160 As String
    Public Shared Code0161 As String
    Public Shared Code0162 As String
    Public Shared Code0163 As String
    Public Shared Code0164 As String
    Public Shared Code0165 As String
    Public Shared Code0166 As String
    Public Shared Code0167 As String
    Public Shared Code0168 As String
    Public Shared Code0169 As String
    Public Shared Code0170 As String
    Public Shared Code0171 As String
    Public Shared Code0172 As String
    Public Shared Code0173 As String
    Public Shared Code0174 As String
    Public Shared Code0175 As String
    Public Shared Code0176 As String
    Public Shared Code0177 As String
    Public Shared Code0178 As String
    Public Shared Code0179 As String
    Public Shared Code0180 As String
    Public Shared Code0181 As String
    Public Shared Code0182 As String
    Public Shared Code0183 As String
    Public Shared Code0184 As String
    Public Shared Code0185 As String
    Public Shared Code0186 As String
    Public Shared Code0187 As String
    Public Shared Code0188 As String
    Public Shared Code0189 As String
    Public Shared Code0190 As String
    ''' <summary>
    ''' Because the digits are zero-padded, an ordinal sort of the names matches their numeric
    ''' order: "Code0099" sorts before "Code0100". Without padding, "Code100" would sort before
    ''' "Code99". Any listing that relies on sorted names therefore depends on every new name
    ''' keeping four digits.
    ''' </summary>
    Public Shared Code0191 As String
    Public Shared Code0192 As String
    Public Shared Code0193 As String
    Public Shared Code0194 As String
    Public Shared Code0195 As String
    Public Shared Code0196 As String
    Public Shared Code0197 As String
    Public Shared Code0198 As String
    Public Shared Code0199 As String
    Public Shared Code0200 As String
    Public Shared Code0201 As String
    Public Shared Code0202 As String
    Public Shared Code0203 As String
    Public Shared Code0204 As String
    Public Shared Code0205 As String
    Public Shared Code0206 As String
    Public Shared Code0207 As String
    Public Shared Code0208 As String
    Public Shared Code0209 As String
    Public Shared Code0210 As String
    Public Shared Code0211 As String
    Public Shared Code0212 As String
    Public Shared Code0213 As String
    Public Shared Code0214 As String
    Public Shared Code0215 As String
    Public Shared Code0216 As String
    Public Shared Code0217 As String
    Public Shared Code0218 As String
    Public Shared Code0219 As String
    Public Shared Code0220 As String
    Public Shared Code0221 As String
    Public Shared Code0222 As String
    Public Shared Code0223 As String
    Public Shared Code0224 As String
    Public Shared Code0225 As String
    Public Shared Code0226 As String
    Public Shared Code0227 As String
    Public Shared Code0228 As String
    Public Shared Code0229 As String
    Public Shared Code0230 As String
    Public Shared Code0231 As String
    Public Shared Code0232 As String
    Public Shared Code0233 As String
    Public Shared Code0234 As String
    Public Shared Code0235 As String
    Public Shared Code0236 As String
    Public Shared Code0237 As String
    Public Shared Code0238 As String
    Public Shared Code0239 As String
    Public Shared Code0240 As String
    Public Shared Code0241 As String
    Public Shared Code0242 As String
    Public Shared Code0243 As String
    Public Shared Code0244 As String
    Public Shared Code0245 As String
    Public Shared Code0246 As String
    Public Shared Code0247 As String
    Public Shared Code0248 As String
    Public Shared Code0249 As String
    Public Shared Code0250 As String
    Public Shared Code0251 As String
    Public Shared Code0252 As String
    Public Shared Code0253 As String
    Public Shared Code0254 As String
    Public Shared Code0255 As String
    Public Shared Code0256 As String
    Public Shared Code0257 As String
    Public Shared Code0258 As String
    Public Shared Code0259 As String
    Public Shared Code0260 As String
    Public Shared Code0261 As String
    Public Shared Code0262 As String
    Public Shared Code0263 As String
    Public Shared Code0264 As String
    Public Shared Code0265 As String
    Public Shared Code0266 As String
    Public Shared Code0267 As String
    Public Shared Code0268 As String
    Public Shared Code0269 As String
    Public Shared Code0270 As String
    Public Shared Code0271 As String
    Public Shared Code0272 As String
    Public Shared Code0273 As String
    Public Shared Code0274 As String
    Public Shared Code0275 As String
    Public Shared Code0276 As String
    Public Shared Code0277 As String
    Public Shared Code0278 As String
    Public Shared Code0279 As String
    Public Shared Code0280 As String
    Public Shared Code0281 As String
    Public Shared Code0282 As String
    Public Shared Code0283 As String
    Public Shared Code0284 As String
    Public Shared Code0285 As String
    Public Shared Code0286 As String
    Public Shared Code0287 As String
    Public Shared Code0288 As String
    Public Shared Code0289 As String
    Public Shared Code0290 As String
    ''' <summary>
    ''' Visual Basic names are not case-sensitive, so code that writes code0291 or CODE0291 reaches
    ''' this same field. A new member in any part of this Partial class whose name differs from an
    ''' existing one only in case is a duplicate and will not compile.
    ''' </summary>
    Public Shared Code0291 As String
    Public Shared Code0292 As String
    Public Shared Code0293 As String
    Public Shared Code0294 As String
    Public Shared Code0295 As String
    Public Shared Code0296 As String
    Public Shared Code0297 As String
    Public Shared Code0298 As String
    Public Shared Code0299 As String
    Public Shared Code0300 As String
    Public Shared Code0301 As String
    Public Shared Code0302 As String
    Public Shared Code0303 As String
    Public Shared Code0304 As String
    Public Shared Code0305 As String
    Public Shared Code0306 As String
    Public Shared Code0307 As String
    Public Shared Code0308 As String
    Public Shared Code0309 As String
    Public Shared Code0310 As String
    Public Shared Code0311 As String
    Public Shared Code0312 As String
    Public Shared Code0313 As String
    Public Shared Code0314 As String
    Public Shared Code0315 As String
    Public Shared Code0316 As String
    Public Shared Code0317 As String
    Public Shared Code0318 As String
    Public Shared Code0319 As String
    Public Shared Code0320 As String
    Public Shared Code0321 As String
    Public Shared Code0322 As String
    Public Shared Code0323 As String
    Public Shared Code0324 As String
    Public Shared Code0325 As String
    Public Shared Code0326 As String
    Public Shared Code0327 As String
    Public Shared Code0328 As String
    Public Shared Code0329 As String
    Public Shared Code0330 As String
    Public Shared Code0331 As String
    Public Shared Code0332 As String
    Public Shared Code0333 As String
    Public Shared Code0334 As String
    Public Shared Code0335 As String
    Public Shared Code0336 As String
    Public Shared Code0337 As String
    Public Shared Code0338 As String
    Public Shared Code0339 As String
    Public Shared Code0340 As String
    Public Shared Code0341 As String
    Public Shared Code0342 As String
    Public Shared Code0343 As String
    Public Shared Code0344 As String
    Public Shared Code0345 As String
    Public Shared Code0346 As String
    Public Shared Code0347 As String
    Public Shared Code0348 As String
    Public Shared Code0349 As String
    Public Shared Code0350 As String
    Public Shared Code0351 As String
    Public Shared Code0352 As String
    Public Shared Code0353 As String
    Public Shared Code0354 As String
    Public Shared Code0355 As String
    Public Shared Code0356 As String
    Public Shared Code0357 As String
    Public Shared Code0358 As String
    Public Shared Code0359 As String
    Public Shared Code0360 As String
    Public Shared Code0361 As String
    Public Shared Code0362 As String
    Public Shared Code0363 As String
    Public Shared Code0364 As String
    Public Shared Code0365 As String
    Public Shared Code0366 As String
    Public Shared Code0367 As String
    Public Shared Code0368 As String
    Public Shared Code0369 As String
    Public Shared Code0370 As String
    Public Shared Code0371 As String
    Public Shared Code0372 As String
    Public Shared Code0373 As String
    Public Shared Code0374 As String
    Public Shared Code0375 As String
    Public Shared Code0376 As String
    Public Shared Code0377 As String
    Public Shared Code0378 As String
    Public Shared Code0379 As String
    Public Shared Code0380 As String
    Public Shared Code0381 As String
    Public Shared Code0382 As String
    Public Shared Code0383 As String
    Public Shared Code0384 As String
    Public Shared Code0385 As String
    Public Shared Code0386 As String
    Public Shared Code0387 As String
    Public Shared Code0388 As String
    Public Shared Code0389 As String
    Public Shared Code0390 As String
    ''' <summary>
    ''' A Shared field passed to a ByRef parameter is passed by reference, so the called method
    ''' writes straight into this field and every other reader sees the new value at once. To let a
    ''' method change a value without touching the field, copy it into a local and pass the local.
    ''' </summary>
    Public Shared Code0391 As String
    Public Shared Code0392 As String
    Public Shared Code0393 As String
    Public Shared Code0394 As String
    Public Shared Code0395 As String
    Public Shared Code0396 As String
    Public Shared Code0397 As String
    Public Shared Code0398 As String
    Public Shared Code0399 As String
    Public Shared Code0400 As String
    Public Shared Code0401 As String
    Public Shared Code0402 As String
    Public Shared Code0403 As String
    Public Shared Code0404 As String
    Public Shared Code0405 As String
    Public Shared Code0406 As String
    Public Shared Code0407 As String
    Public Shared Code0408 As String
    Public Shared Code0409 As String
    Public Shared Code0410 As String
    Public Shared Code0411 As String
    Public Shared Code0412 As String
    Public Shared Code0413 As String
    Public Shared Code0414 As String
    Public Shared Code0415 As String
    Public Shared Code0416 As String
    Public Shared Code0417 As String
    Public Shared Code0418 As String
    Public Shared Code0419 As String
    Public Shared Code0420 As String
    Public Shared Code0421 As String
    Public Shared Code0422 As String
    Public Shared Code0423 As String
    Public Shared Code0424 As String
    Public Shared Code0425 As String
    Public Shared Code0426 As String
    Public Shared Code0427 As String
    Public Shared Code0428 As String
    Public Shared Code0429 As String
    Public Shared Code0430 As String
    Public Shared Code0431 As String
    Public Shared Code0432 As String
    Public Shared Code0433 As String
    Public Shared Code0434 As String
    Public Shared Code0435 As String
    Public Shared Code0436 As String
    Public Shared Code0437 As String
    Public Shared Code0438 As String
    Public Shared Code0439 As String
    Public Shared Code0440 As String
    Public Shared Code0441 As String
    Public Shared Code0442 As String
    Public Shared Code0443 As String
    Public Shared Code0444 As String
    Public Shared Code0445 As String
    Public Shared Code0446 As String
    Public Shared Code0447 As String
    Public Shared Code0448 As String
    Public Shared Code0449 As String
    Public Shared Code0450 As String
    Public Shared Code0451 As String
    Public Shared Code0452 As String
    Public Shared Code0453 As String
    Public Shared Code0454 As String
    Public Shared Code0455 As String
    Public Shared Code0456 As String
    Public Shared Code0457 As String
    Public Shared Code0458 As String
    Public Shared Code0459 As String
    Public Shared Code0460 As String
    Public Shared Code0461 As String
    Public Shared Code0462 As String
    Public Shared Code0463 As String
    Public Shared Code0464 As String
    Public Shared Code0465 As String
    Public Shared Code0466 As String
    Public Shared Code0467 As String
    Public Shared Code0468 As String
    Public Shared Code0469 As String
    Public Shared Code0470 As String
    Public Shared Code0471 As String
    Public Shared Code0472 As String
    Public Shared Code0473 As String
    Public Shared Code0474 As String
    Public Shared Code0475 As String
    Public Shared Code0476 As String
    Public Shared Code0477 As String
    Public Shared Code0478 As String
    Public Shared Code0479 As String
    Public Shared Code0480 As String
    Public Shared Code0481 As String
    Public Shared Code0482 As String
    Public Shared Code0483 As String
    Public Shared Code0484 As String
    Public Shared Code0485 As String
    Public Shared Code0486 As String
    Public Shared Code0487 As String
    Public Shared Code0488 As String
    Public Shared Code0489 As String
    Public Shared Code0490 As String
    ''' <summary>
    ''' Assigning one of these fields to another copies the reference to the same String object.
    ''' Since String is immutable, a later assignment to either field leaves the other unchanged.
    ''' For example, after Code0491 = Code0490 and then Code0490 = "x", Code0491 still holds the
    ''' earlier text.
    ''' </summary>
    Public Shared Code0491 As String
    Public Shared Code0492 As String
    Public Shared Code0493 As String
    Public Shared Code0494 As String
    Public Shared Code0495 As String
    Public Shared Code0496 As String
    Public Shared Code0497 As String
    Public Shared Code0498 As String
    Public Shared Code0499 As String
    Public Shared Code0500 As String
    Public Shared Code0501 As String
    Public Shared Code0502 As String
    Public Shared Code0503 As String
    Public Shared Code0504 As String
    Public Shared Code0505 As String
    Public Shared Code0506 As String
    Public Shared Code0507 As String
    Public Shared Code0508 As String
    Public Shared Code0509 As String
    Public Shared Code0510 As String
    Public Shared Code0511 As String
    Public Shared Code0512 As String
    Public Shared Code0513 As String
    Public Shared Code0514 As String
    Public Shared Code0515 As String
    Public Shared Code0516 As String
    Public Shared Code0517 As String
    Public Shared Code0518 As String
    Public Shared Code0519 As String
    Public Shared Code0520 As String
    Public Shared Code0521 As String
    Public Shared Code0522 As String
    Public Shared Code0523 As String
    Public Shared Code0524 As String
    Public Shared Code0525 As String
    Public Shared Code0526 As String
    Public Shared Code0527 As String
    Public Shared Code0528 As String
    Public Shared Code0529 As String
    Public Shared Code0530 As String
    Public Shared Code0531 As String
    Public Shared Code0532 As String
    Public Shared Code0533 As String
    Public Shared Code0534 As String
    Public Shared Code0535 As String
    Public Shared Code0536 As String
    Public Shared Code0537 As String
    Public Shared Code0538 As String
    Public Shared Code0539 As String
    Public Shared Code0540 As String
    Public Shared Code0541 As String
    Public Shared Code0542 As String
    Public Shared Code0543 As String
    Public Shared Code0544 As String
    Public Shared Code0545 As String
    Public Shared Code0546 As String
    Public Shared Code0547 As String
    Public Shared Code0548 As String
    Public Shared Code0549 As String
    Public Shared Code0550 As String
    Public Shared Code0551 As String
    Public Shared Code0552 As String
    Public Shared Code0553 As String
    Public Shared Code0554 As String
    Public Shared Code0555 As String
    Public Shared Code0556 As String
    Public Shared Code0557 As String
    Public Shared Code0558 As String
    Public Shared Code0559 As String
    Public Shared Code0560 As String
    Public Shared Code0561 As String
    Public Shared Code0562 As String
    Public Shared Code0563 As String
    Public Shared Code0564 As String
    Public Shared Code0565 As String
    Public Shared Code0566 As String
    Public Shared Code0567 As String
    Public Shared Code0568 As String
    Public Shared Code0569 As String
    Public Shared Code0570 As String
    Public Shared Code0571 As String
    Public Shared Code0572 As String
    Public Shared Code0573 As String
    Public Shared Code0574 As String
    Public Shared Code0575 As String
    Public Shared Code0576 As String
    Public Shared Code0577 As String
    Public Shared Code0578 As String
    Public Shared Code0579 As String
    Public Shared Code0580 As String
    Public Shared Code0581 As String
    Public Shared Code0582 As String
    Public Shared Code0583 As String
    Public Shared Code0584 As String
    Public Shared Code0585 As String
    Public Shared Code0586 As String
    Public Shared Code0587 As String
    Public Shared Code0588 As String
    Public Shared Code0589 As String
    Public Shared Code0590 As String
    ''' <summary>
    ''' Assigning Nothing resets a field at any time. After that it cannot be told apart from a
    ''' field that was never assigned, so code reading it cannot tell whether a value was cleared or
    ''' never set.
    ''' </summary>
    Public Shared Code0591 As String
    Public Shared Code0592 As String
    Public Shared Code0593 As String
    Public Shared Code0594 As String
    Public Shared Code0595 As String
    Public Shared Code0596 As String
    Public Shared Code0597 As String
    Public Shared Code0598 As String
    Public Shared Code0599 As String
    Public Shared Code0600 As String
    Public Shared Code0601 As String
    Public Shared Code0602 As String
    Public Shared Code0603 As String
    Public Shared Code0604 As String
    Public Shared Code0605 As String
    Public Shared Code0606 As String
    Public Shared Code0607 As String
    Public Shared Code0608 As String
    Public Shared Code0609 As String
    Public Shared Code0610 As String
    Public Shared Code0611 As String
    Public Shared Code0612 As String
    Public Shared Code0613 As String
    Public Shared Code0614 As String
    Public Shared Code0615 As String
    Public Shared Code0616 As String
    Public Shared Code0617 As String
    Public Shared Code0618 As String
    Public Shared Code0619 As String
    Public Shared Code0620 As String
    Public Shared Code0621 As String
    Public Shared Code0622 As String
    Public Shared Code0623 As String
    Public Shared Code0624 As String
    Public Shared Code0625 As String
    Public Shared Code0626 As String
    Public Shared Code0627 As String
    Public Shared Code0628 As String
    Public Shared Code0629 As String
    Public Shared Code0630 As String
    Public Shared Code0631 As String
    Public Shared Code0632 As String
    Public Shared Code0633 As String
    Public Shared Code0634 As String
    Public Shared Code0635 As String
    Public Shared Code0636 As String
    Public Shared Code0637 As String
    Public Shared Code0638 As String
    Public Shared Code0639 As String
    Public Shared Code0640 As String
    Public Shared Code0641 As String
    Public Shared Code0642 As String
    Public Shared Code0643 As String
    Public Shared Code0644 As String
    Public Shared Code0645 As String
    Public Shared Code0646 As String
    Public Shared Code0647 As String
    Public Shared Code0648 As String
    Public Shared Code0649 As String
    Public Shared Code0650 As String
    Public Shared Code0651 As String
    Public Shared Code0652 As String
    Public Shared Code0653 As String
    Public Shared Code0654 As String
    Public Shared Code0655 As String
    Public Shared Code0656 As String
    Public Shared Code0657 As String
    Public Shared Code0658 As String
    Public Shared Code0659 As String
    Public Shared Code0660 As String
    Public Shared Code0661 As String
    Public Shared Code0662 As String
    Public Shared Code0663 As String
    Public Shared Code0664 As String
    Public Shared Code0665 As String
    Public Shared Code0666 As String
    Public Shared Code0667 As String
    Public Shared Code0668 As String
    Public Shared Code0669 As String
    Public Shared Code0670 As String
    Public Shared Code0671 As String
    Public Shared Code0672 As String
    Public Shared Code0673 As String
    Public Shared Code0674 As String
    Public Shared Code0675 As String
    Public Shared Code0676 As String
    Public Shared Code0677 As String
    Public Shared Code0678 As String
    Public Shared Code0679 As String
    Public Shared Code0680 As String
    Public Shared Code0681 As String
    Public Shared Code0682 As String
    Public Shared Code0683 As String
    Public Shared Code0684 As String
    Public Shared Code0685 As String
    Public Shared Code0686 As String
    Public Shared Code0687 As String
    Public Shared Code0688 As String
    Public Shared Code0689 As String
    Public Shared Code0690 As String
    ''' <summary>
    ''' Removing or renaming any of these Public fields changes the class's public surface. Code in
    ''' the same project stops compiling, and an already compiled assembly that reads the old name
    ''' fails at run time with a MissingFieldException when the code that uses it is reached.
    ''' </summary>
    Public Shared Code0691 As String
    Public Shared Code0692 As String
    Public Shared Code0693 As String
    Public Shared Code0694 As String
    Public Shared Code0695 As String
    Public Shared Code0696 As String
    Public Shared Code0697 As String
    Public Shared Code0698 As String
    Public Shared Code0699 As String
    Public Shared Code0700 As String
    Public Shared Code0701 As String
    Public Shared Code0702 As String
    Public Shared Code0703 As String
    Public Shared Code0704 As String
    Public Shared Code0705 As String
    Public Shared Code0706 As String
    Public Shared Code0707 As String
    Public Shared Code0708 As String
    Public Shared Code0709 As String
    Public Shared Code0710 As String
    Public Shared Code0711 As String
    Public Shared Code0712 As String
    Public Shared Code0713 As String
    Public Shared Code0714 As String
    Public Shared Code0715 As String
    Public Shared Code0716 As String
    Public Shared Code0717 As String
    Public Shared Code0718 As String
    Public Shared Code0719 As String
    Public Shared Code0720 As String
    Public Shared Code0721 As String
    Public Shared Code0722 As String
    Public Shared Code0723 As String
    Public Shared Code0724 As String
    Public Shared Code0725 As String
    Public Shared Code0726 As String
    Public Shared Code0727 As String
    Public Shared Code0728 As String
    Public Shared Code0729 As String
    Public Shared Code0730 As String
    Public Shared Code0731 As String
    Public Shared Code0732 As String
    Public Shared Code0733 As String
    Public Shared Code0734 As String
    Public Shared Code0735 As String
    Public Shared Code0736 As String
    Public Shared Code0737 As String
    Public Shared Code0738 As String
    Public Shared Code0739 As String
    Public Shared Code0740 As String
    Public Shared Code0741 As String
    Public Shared Code0742 As String
    Public Shared Code0743 As String
    Public Shared Code0744 As String
    Public Shared Code0745 As String
    Public Shared Code0746 As String
    Public Shared Code0747 As String
    Public Shared Code0748 As String
    Public Shared Code0749 As String
    Public Shared Code0750 As String
    Public Shared Code0751 As String
    Public Shared Code0752 As String
    Public Shared Code0753 As String
    Public Shared Code0754 As String
    Public Shared Code0755 As String
    Public Shared Code0756 As String
    Public Shared Code0757 As String
    Public Shared Code0758 As String
    Public Shared Code0759 As String
    Public Shared Code0760 As String
    Public Shared Code0761 As String
    Public Shared Code0762 As String
    Public Shared Code0763 As String
    Public Shared Code0764 As String
    Public Shared Code0765 As String
    Public Shared Code0766 As String
    Public Shared Code0767 As String
    Public Shared Code0768 As String
    Public Shared Code0769 As String
    Public Shared Code0770 As String
    Public Shared Code0771 As String
    Public Shared Code0772 As String
    Public Shared Code0773 As String
    Public Shared Code0774 As String
    Public Shared Code0775 As String
    Public Shared Code0776 As String
    Public Shared Code0777 As String
    Public Shared Code0778 As String
    Public Shared Code0779 As String
    Public Shared Code0780 As String
    Public Shared Code0781 As String
    Public Shared Code0782 As String
    Public Shared Code0783 As String
    Public Shared Code0784 As String
    Public Shared Code0785 As String
    Public Shared Code0786 As String
    Public Shared Code0787 As String
    Public Shared Code0788 As String
    Public Shared Code0789 As String
    Public Shared Code0790 As String
    Public Shared Code0791 As String
    Public Shared Code0792 As String
    Public Shared Code0793 As String
    Public Shared Code0794 As String
    Public Shared Code0795 As String
    Public Shared Code0796 As String
    Public Shared Code0797 As String
    Public Shared Code0798 As String
    Public Shared Code0799 As String
    Public Shared Code0800 As String
    Public Shared Code0801 As String
    Public Shared Code0802 As String
    Public Shared Code0803 As String
    Public Shared Code0804 As String
    Public Shared Code0805 As String
    Public Shared Code0806 As String
    Public Shared Code0807 As String
    Public Shared Code0808 As String
    Public Shared Code0809 As String
    Public Shared Code0810 As String
    Public Shared Code0811 As String
    Public Shared Code0812 As String
    Public Shared Code0813 As String
    Public Shared Code0814 As String
    Public Shared Code0815 As String
    Public Shared Code0816 As String
    Public Shared Code0817 As String
    Public Shared Code0818 As String
    Public Shared Code0819 As String
    Public Shared Code0820 As String
    Public Shared Code0821 As String
    Public Shared Code0822 As String
    Public Shared Code0823 As String
    Public Shared Code0824 As String
    Public Shared Code0825 As String
    Public Shared Code0826 As String
    Public Shared Code0827 As String
    Public Shared Code0828 As String
    Public Shared Code0829 As String
    Public Shared Code0830 As String
    Public Shared Code0831 As String
    Public Shared Code0832 As String
    Public Shared Code0833 As String
    Public Shared Code0834 As String
    Public Shared Code0835 As String
    Public Shared Code0836 As String
    Public Shared Code0837 As String
    Public Shared Code0838 As String
    Public Shared Code0839 As String
    Public Shared Code0840 As String
    Public Shared Code0841 As String
    Public Shared Code0842 As String
    Public Shared Code0843 As String
    Public Shared Code0844 As String
    Public Shared Code0845 As String
    Public Shared Code0846 As String
    Public Shared Code0847 As String
    Public Shared Code0848 As String
    Public Shared Code0849 As String
    Public Shared Code0850 As String
    Public Shared Code0851 As String
    Public Shared Code0852 As String
    Public Shared Code0853 As String
    Public Shared Code0854 As String
    Public Shared Code0855 As String
    Public Shared Code0856 As String
    Public Shared Code0857 As String
    Public Shared Code0858 As String
    Public Shared Code0859 As String
    Public Shared Code0860 As String
    Public Shared Code0861 As String
    Public Shared Code0862 As String
    Public Shared Code0863 As String
    Public Shared Code0864 As String
    Public Shared Code0865 As String
    Public Shared Code0866 As String
    Public Shared Code0867 As String
    Public Shared Code0868 As String
    Public Shared Code0869 As String
    Public Shared Code0870 As String
    Public Shared Code0871 As String
    Public Shared Code0872 As String
    Public Shared Code0873 As String
    Public Shared Code0874 As String
    Public Shared Code0875 As String
    Public Shared Code0876 As String
    Public Shared Code0877 As String
    Public Shared Code0878 As String
    Public Shared Code0879 As String
    Public Shared Code0880 As String
    Public Shared Code0881 As String
    Public Shared Code0882 As String
    Public Shared Code0883 As String
    Public Shared Code0884 As String
    Public Shared Code0885 As String
    Public Shared Code0886 As String
    Public Shared Code0887 As String
    Public Shared Code0888 As String
    Public Shared Code0889 As String
    Public Shared Code0890 As String
    ''' <summary>
    ''' None of these fields has an initializer, so they add no work to the class's shared
    ''' initialization. Each one is still Nothing after the initializers of the fields further down
    ''' have run.
    ''' </summary>
    Public Shared Code0891 As String
    Public Shared Code0892 As String
    Public Shared Code0893 As String
    Public Shared Code0894 As String
    Public Shared Code0895 As String
    Public Shared Code0896 As String
    Public Shared Code0897 As String
    Public Shared Code0898 As String
    Public Shared Code0899 As String
    Public Shared Code0900 As String
    Public Shared Code0901 As String
    Public Shared Code0902 As String
    Public Shared Code0903 As String
    Public Shared Code0904 As String
    Public Shared Code0905 As String
    Public Shared Code0906 As String
    Public Shared Code0907 As String
    Public Shared Code0908 As String
    Public Shared Code0909 As String
    Public Shared Code0910 As String
    Public Shared Code0911 As String
    Public Shared Code0912 As String
    Public Shared Code0913 As String
    Public Shared Code0914 As String
    Public Shared Code0915 As String
    Public Shared Code0916 As String
    Public Shared Code0917 As String
    Public Shared Code0918 As String
    Public Shared Code0919 As String
    Public Shared Code0920 As String
    Public Shared Code0921 As String
    Public Shared Code0922 As String
    Public Shared Code0923 As String
    Public Shared Code0924 As String
    Public Shared Code0925 As String
    Public Shared Code0926 As String
    Public Shared Code0927 As String
    Public Shared Code0928 As String
    Public Shared Code0929 As String
    Public Shared Code0930 As String
    Public Shared Code0931 As String
    Public Shared Code0932 As String
    Public Shared Code0933 As String
    Public Shared Code0934 As String
    Public Shared Code0935 As String
    Public Shared Code0936 As String
    Public Shared Code0937 As String
    Public Shared Code0938 As String
    Public Shared Code0939 As String
    Public Shared Code0940 As String
    Public Shared Code0941 As String
    Public Shared Code0942 As String
    Public Shared Code0943 As String
    Public Shared Code0944 As String
    Public Shared Code0945 As String
    Public Shared Code0946 As String
    Public Shared Code0947 As String
    Public Shared Code0948 As String
    Public Shared Code0949 As String
    Public Shared Code0950 As String
    Public Shared Code0951 As String
    Public Shared Code0952 As String
    Public Shared Code0953 As String
    Public Shared Code0954 As String
    Public Shared Code0955 As String
    Public Shared Code0956 As String
    Public Shared Code0957 As String
    Public Shared Code0958 As String
    Public Shared Code0959 As String
    Public Shared Code0960 As String
    Public Shared Code0961 As String
    Public Shared Code0962 As String
    Public Shared Code0963 As String
    Public Shared Code0964 As String
    Public Shared Code0965 As String
    Public Shared Code0966 As String
    Public Shared Code0967 As String
    Public Shared Code0968 As String
    Public Shared Code0969 As String
    Public Shared Code0970 As String
    Public Shared Code0971 As String
    Public Shared Code0972 As String
    Public Shared Code0973 As String
    Public Shared Code0974 As String
    Public Shared Code0975 As String
    Public Shared Code0976 As String
    Public Shared Code0977 As String
    Public Shared Code0978 As String
    Public Shared Code0979 As String
    Public Shared Code0980 As String
    Public Shared Code0981 As String
    Public Shared Code0982 As String
    Public Shared Code0983 As String
    Public Shared Code0984 As String
    Public Shared Code0985 As String
    Public Shared Code0986 As String
    Public Shared Code0987 As String
    Public Shared Code0988 As String
    Public Shared Code0989 As String
    Public Shared Code0990 As String
    Public Shared Code0991 As String
    Public Shared Code0992 As String
    Public Shared Code0993 As String
    Public Shared Code0994 As String
    Public Shared Code0995 As String
    Public Shared Code0996 As String
    Public Shared Code0997 As String
    Public Shared Code0998 As String
    Public Shared Code0999 As String
    ''' <summary>
    ''' From this number on, the names use all four digits with no padding. The pattern holds up to
    ''' Code9999; a five-digit number would break both the fixed width and the sort order that the
    ''' padding gives.
    ''' </summary>
    Public Shared Code1000 As String
    Public Shared Code1001 As String
    Public Shared Code1002 As String
    Public Shared Code1003 As String
    Public Shared Code1004 As String
    Public Shared Code1005 As String
    Public Shared Code1006 As String
    Public Shared Code1007 As String
    Public Shared Code1008 As String
    Public Shared Code1009 As String
    Public Shared Code1010 As String
    Public Shared Code1011 As String
    Public Shared Code1012 As String
    Public Shared Code1013 As String
    Public Shared Code1014 As String
    Public Shared Code1015 As String
    Public Shared Code1016 As String
    Public Shared Code1017 As String
    Public Shared Code1018 As String
    Public Shared Code1019 As String
    Public Shared Code1020 As String
    Public Shared Code1021 As String
    Public Shared Code1022 As String
    Public Shared Code1023 As String
    Public Shared Code1024 As String
    Public Shared Code1025 As String
    Public Shared Code1026 As String
    Public Shared Code1027 As String
    Public Shared Code1028 As String
    Public Shared Code1029 As String
    Public Shared Code1030 As String
    Public Shared Code1031 As String
    Public Shared Code1032 As String
    Public Shared Code1033 As String
    Public Shared Code1034 As String
    Public Shared Code1035 As String
    Public Shared Code1036 As String
    Public Shared Code1037 As String
    Public Shared Code1038 As String
    Public Shared Code1039 As String
    Public Shared Code1040 As String
    Public Shared Code1041 As String
    Public Shared Code1042 As String
    Public Shared Code1043 As String
    Public Shared Code1044 As String
    Public Shared Code1045 As String
    Public Shared Code1046 As String
    Public Shared Code1047 As String
    Public Shared Code1048 As String
    Public Shared Code1049 As String
    Public Shared Code1050 As String
    Public Shared Code1051 As String
    Public Shared Code1052 As String
    Public Shared Code1053 As String
    Public Shared Code1054 As String
    Public Shared Code1055 As String
    Public Shared Code1056 As String
    Public Shared Code1057 As String
    Public Shared Code1058 As String
    Public Shared Code1059 As String
    Public Shared Code1060 As String
    Public Shared Code1061 As String
    Public Shared Code1062 As String
    Public Shared Code1063 As String
    Public Shared Code1064 As String
    Public Shared Code1065 As String
    Public Shared Code1066 As String
    Public Shared Code1067 As String
    Public Shared Code1068 As String
    Public Shared Code1069 As String
    Public Shared Code1070 As String
    Public Shared Code1071 As String
    Public Shared Code1072 As String
    Public Shared Code1073 As String
    Public Shared Code1074 As String
    Public Shared Code1075 As String
    Public Shared Code1076 As String
    Public Shared Code1077 As String
    Public Shared Code1078 As String
    Public Shared Code1079 As String
    Public Shared Code1080 As String
    Public Shared Code1081 As String
    Public Shared Code1082 As String
    Public Shared Code1083 As String
    Public Shared Code1084 As String
    Public Shared Code1085 As String
    Public Shared Code1086 As String
    Public Shared Code1087 As String
    Public Shared Code1088 As String
    Public Shared Code1089 As String
    Public Shared Code1090 As String
    ''' <summary>
    ''' The &amp; operator treats a Nothing operand as empty, so "Rate " &amp; Code1091 gives "Rate
    ''' " while Code1091 is unset, but Code1091.ToUpper() throws. Code that builds text from these
    ''' fields by concatenation therefore survives unset values, while code that calls a String
    ''' method on them does not.
    ''' </summary>
    Public Shared Code1091 As String
    Public Shared Code1092 As String
    Public Shared Code1093 As String
    Public Shared Code1094 As String
    Public Shared Code1095 As String
    Public Shared Code1096 As String
    Public Shared Code1097 As String
    Public Shared Code1098 As String
    Public Shared Code1099 As String
    Public Shared Code1100 As String
    Public Shared Code1101 As String
    Public Shared Code1102 As String
    Public Shared Code1103 As String
    Public Shared Code1104 As String
    Public Shared Code1105 As String
    Public Shared Code1106 As String
    Public Shared Code1107 As String
    Public Shared Code1108 As String
    Public Shared Code1109 As String
    Public Shared Code1110 As String
    Public Shared Code1111 As String
    Public Shared Code1112 As String
    Public Shared Code1113 As String
    Public Shared Code1114 As String
    Public Shared Code1115 As String
    Public Shared Code1116 As String
    Public Shared Code1117 As String
    Public Shared Code1118 As String
    Public Shared Code1119 As String
    Public Shared Code1120 As String
    Public Shared Code1121 As String
    Public Shared Code1122 As String
    Public Shared Code1123 As String
    Public Shared Code1124 As String
    Public Shared Code1125 As String
    Public Shared Code1126 As String
    Public Shared Code1127 As String
    Public Shared Code1128 As String
    Public Shared Code1129 As String
    Public Shared Code1130 As String
    Public Shared Code1131 As String
    Public Shared Code1132 As String
    Public Shared Code1133 As String
    Public Shared Code1134 As String
    Public Shared Code1135 As String
    Public Shared Code1136 As String
    Public Shared Code1137 As String
    Public Shared Code1138 As String
    Public Shared Code1139 As String
    Public Shared Code1140 As String
    Public Shared Code1141 As String
    Public Shared Code1142 As String
    Public Shared Code1143 As String
    Public Shared Code1144 As String
    Public Shared Code1145 As String
    Public Shared Code1146 As String
    Public Shared Code1147 As String
    Public Shared Code1148 As String
    Public Shared Code1149 As String
    Public Shared Code1150 As String
    Public Shared Code1151 As String
    Public Shared Code1152 As String
    Public Shared Code1153 As String
    Public Shared Code1154 As String
    Public Shared Code1155 As String
    Public Shared Code1156 As String
    Public Shared Code1157 As String
    Public Shared Code1158 As String
    Public Shared Code1159 As String
    Public Shared Code1160 As String
    Public Shared Code1161 As String
    Public Shared Code1162 As String
    Public Shared Code1163 As String
    Public Shared Code1164 As String
    Public Shared Code1165 As String
    Public Shared Code1166 As String
    Public Shared Code1167 As String
    Public Shared Code1168 As String
    Public Shared Code1169 As String
    Public Shared Code1170 As String
    Public Shared Code1171 As String
    Public Shared Code1172 As String
    Public Shared Code1173 As String
    Public Shared Code1174 As String
    Public Shared Code1175 As String
    Public Shared Code1176 As String
    Public Shared Code1177 As String
    Public Shared Code1178 As String
    Public Shared Code1179 As String
    Public Shared Code1180 As String
    Public Shared Code1181 As String
    Public Shared Code1182 As String
    Public Shared Code1183 As String
    Public Shared Code1184 As String
    Public Shared Code1185 As String
    Public Shared Code1186 As String
    Public Shared Code1187 As String
    Public Shared Code1188 As String
    Public Shared Code1189 As String
    Public Shared Code1190 As String
    ''' <summary>
    ''' In .NET, a field holding Nothing and one holding a string with no characters are different
    ''' values. String.IsNullOrEmpty returns True for both, but an Is Nothing test tells them apart:
    ''' Code1191 Is Nothing is True before any assignment and False once any string is stored.
    ''' </summary>
    Public Shared Code1191 As String
    Public Shared Code1192 As String
    Public Shared Code1193 As String
    Public Shared Code1194 As String
    Public Shared Code1195 As String
    Public Shared Code1196 As String
    Public Shared Code1197 As String
    Public Shared Code1198 As String
    Public Shared Code1199 As String
    Public Shared Code1200 As String
    Public Shared Code1201 As String
    Public Shared Code1202 As String
    Public Shared Code1203 As String
    Public Shared Code1204 As String
    Public Shared Code1205 As String
    Public Shared Code1206 As String
    Public Shared Code1207 As String
    Public Shared Code1208 As String
    Public Shared Code1209 As String
    Public Shared Code1210 As String
    Public Shared Code1211 As String
    Public Shared Code1212 As String
    Public Shared Code1213 As String
    Public Shared Code1214 As String
    Public Shared Code1215 As String
    Public Shared Code1216 As String
    Public Shared Code1217 As String
    Public Shared Code1218 As String
    Public Shared Code1219 As String
    Public Shared Code1220 As String
    Public Shared Code1221 As String
    Public Shared Code1222 As String
    Public Shared Code1223 As String
    Public Shared Code1224 As String
    Public Shared Code1225 As String
    Public Shared Code1226 As String
    Public Shared Code1227 As String
    Public Shared Code1228 As String
    Public Shared Code1229 As String
    Public Shared Code1230 As String
    Public Shared Code1231 As String
    Public Shared Code1232 As String
    Public Shared Code1233 As String
    Public Shared Code1234 As String
    Public Shared Code1235 As String
    Public Shared Code1236 As String
    Public Shared Code1237 As String
    Public Shared Code1238 As String
    Public Shared Code1239 As String
    Public Shared Code1240 As String
    Public Shared Code1241 As String
    Public Shared Code1242 As String
    Public Shared Code1243 As String
    Public Shared Code1244 As String
    Public Shared Code1245 As String
    Public Shared Code1246 As String
    Public Shared Code1247 As String
    Public Shared Code1248 As String
    Public Shared Code1249 As String
    Public Shared Code1250 As String
    Public Shared Code1251 As String
    Public Shared Code1252 As String
    Public Shared Code1253 As String
    Public Shared Code1254 As String
    Public Shared Code1255 As String
    Public Shared Code1256 As String
    Public Shared Code1257 As String
    Public Shared Code1258 As String
    Public Shared Code1259 As String
    Public Shared Code1260 As String
    Public Shared Code1261 As String
    Public Shared Code1262 As String
    Public Shared Code1263 As String
    Public Shared Code1264 As String
    Public Shared Code1265 As String
    Public Shared Code1266 As String
    Public Shared Code1267 As String
    Public Shared Code1268 As String
    Public Shared Code1269 As String
    Public Shared Code1270 As String
    Public Shared Code1271 As String
    Public Shared Code1272 As String
    Public Shared Code1273 As String
    Public Shared Code1274 As String
    Public Shared Code1275 As String
    Public Shared Code1276 As String
    Public Shared Code1277 As String
    Public Shared Code1278 As String
    Public Shared Code1279 As String
    Public Shared Code1280 As String
    Public Shared Code1281 As String
    Public Shared Code1282 As String
    Public Shared Code1283 As String
    Public Shared Code1284 As String
    Public Shared Code1285 As String
    Public Shared Code1286 As String
    Public Shared Code1287 As String
    Public Shared Code1288 As String
    Public Shared Code1289 As String
    Public Shared Code1290 As String
    ''' <summary>
    ''' The = operator under the default Option Compare Binary compares these strings ordinally and
    ''' case-sensitively, so a stored "ABC" does not equal "abc". String.Equals with
    ''' StringComparison.OrdinalIgnoreCase is needed where case should not matter.
    ''' </summary>
    Public Shared Code1291 As String
    Public Shared Code1292 As String
    Public Shared Code1293 As String
    Public Shared Code1294 As String
    Public Shared Code1295 As String
    Public Shared Code1296 As String
    Public Shared Code1297 As String
    Public Shared Code1298 As String
    Public Shared Code1299 As String
    Public Shared Code1300 As String
    Public Shared Code1301 As String
    Public Shared Code1302 As String
    Public Shared Code1303 As String
    Public Shared Code1304 As String
    Public Shared Code1305 As String
    Public Shared Code1306 As String
    Public Shared Code1307 As String
    Public Shared Code1308 As String
    Public Shared Code1309 As String
    Public Shared Code1310 As String
    Public Shared Code1311 As String
    Public Shared Code1312 As String
    Public Shared Code1313 As String
    Public Shared Code1314 As String
    Public Shared Code1315 As String
    Public Shared Code1316 As String
    Public Shared Code1317 As String
    Public Shared Code1318 As String
    Public Shared Code1319 As String
    Public Shared Code1320 As String
    Public Shared Code1321 As String
    Public Shared Code1322 As String
    Public Shared Code1323 As String
    Public Shared Code1324 As String
    Public Shared Code1325 As String
    Public Shared Code1326 As String
    Public Shared Code1327 As String
    Public Shared Code1328 As String
    Public Shared Code1329 As String
    Public Shared Code1330 As String
    Public Shared Code1331 As String
    Public Shared Code1332 As String
    Public Shared Code1333 As String
    Public Shared Code1334 As String
    Public Shared Code1335 As String
    Public Shared Code1336 As String
    Public Shared Code1337 As String
    Public Shared Code1338 As String
    Public Shared Code1339 As String
    Public Shared Code1340 As String
    Public Shared Code1341 As String
    Public Shared Code1342 As String
    Public Shared Code1343 As String
    Public Shared Code1344 As String
    Public Shared Code1345 As String
    Public Shared Code1346 As String
    Public Shared Code1347 As String
    Public Shared Code1348 As String
    Public Shared Code1349 As String
    Public Shared Code1350 As String
    Public Shared Code1351 As String
    Public Shared Code1352 As String
    Public Shared Code1353 As String
    Public Shared Code1354 As String
    Public Shared Code1355 As String
    Public Shared Code1356 As String
    Public Shared Code1357 As String
    Public Shared Code1358 As String
    Public Shared Code1359 As String
    Public Shared Code1360 As String
    Public Shared Code1361 As String
    Public Shared Code1362 As String
    Public Shared Code1363 As String
    Public Shared Code1364 As String
    Public Shared Code1365 As String
    Public Shared Code1366 As String
    Public Shared Code1367 As String
    Public Shared Code1368 As String
    Public Shared Code1369 As String
    Public Shared Code1370 As String
    Public Shared Code1371 As String
    Public Shared Code1372 As String
    Public Shared Code1373 As String
    Public Shared Code1374 As String
    Public Shared Code1375 As String
    Public Shared Code1376 As String
    Public Shared Code1377 As String
    Public Shared Code1378 As String
    Public Shared Code1379 As String
    Public Shared Code1380 As String
    Public Shared Code1381 As String
    Public Shared Code1382 As String
    Public Shared Code1383 As String
    Public Shared Code1384 As String
    Public Shared Code1385 As String
    Public Shared Code1386 As String
    Public Shared Code1387 As String
    Public Shared Code1388 As String
    Public Shared Code1389 As String
    Public Shared Code1390 As String
    ''' <summary>
    ''' Passing an unset field to String.Format as an argument is allowed and formats as nothing:
    ''' String.Format("[{0}]", Code1391) gives "[]". Passing an unset field as the format string
    ''' itself throws an ArgumentNullException.
    ''' </summary>
    Public Shared Code1391 As String
    Public Shared Code1392 As String
    Public Shared Code1393 As String
    Public Shared Code1394 As String
    Public Shared Code1395 As String
    Public Shared Code1396 As String
    Public Shared Code1397 As String
    Public Shared Code1398 As String
    Public Shared Code1399 As String
    Public Shared Code1400 As String
    Public Shared Code1401 As String
    Public Shared Code1402 As String
    Public Shared Code1403 As String
    Public Shared Code1404 As String
    Public Shared Code1405 As String
    Public Shared Code1406 As String
    Public Shared Code1407 As String
    Public Shared Code1408 As String
    Public Shared Code1409 As String
    Public Shared Code1410 As String
    Public Shared Code1411 As String
    Public Shared Code1412 As String
    Public Shared Code1413 As String
    Public Shared Code1414 As String
    Public Shared Code1415 As String
    Public Shared Code1416 As String
    Public Shared Code1417 As String
    Public Shared Code1418 As String
    Public Shared Code1419 As String
    Public Shared Code1420 As String
    Public Shared Code1421 As String
    Public Shared Code1422 As String
    Public Shared Code1423 As String
    Public Shared Code1424 As String
    Public Shared Code1425 As String
    Public Shared Code1426 As String
    Public Shared Code1427 As String
    Public Shared Code1428 As String
    Public Shared Code1429 As String
    Public Shared Code1430 As String
    Public Shared Code1431 As String
    Public Shared Code1432 As String
    Public Shared Code1433 As String
    Public Shared Code1434 As String
    Public Shared Code1435 As String
    Public Shared Code1436 As String
    Public Shared Code1437 As String
    Public Shared Code1438 As String
    Public Shared Code1439 As String
    Public Shared Code1440 As String
    Public Shared Code1441 As String
    Public Shared Code1442 As String
    Public Shared Code1443 As String
    Public Shared Code1444 As String
    Public Shared Code1445 As String
    Public Shared Code1446 As String
    Public Shared Code1447 As String
    Public Shared Code1448 As String
    Public Shared Code1449 As String
    Public Shared Code1450 As String
    Public Shared Code1451 As String
    Public Shared Code1452 As String
    Public Shared Code1453 As String
    Public Shared Code1454 As String
    Public Shared Code1455 As String
    Public Shared Code1456 As String
    Public Shared Code1457 As String
    Public Shared Code1458 As String
    Public Shared Code1459 As String
    Public Shared Code1460 As String
    Public Shared Code1461 As String
    Public Shared Code1462 As String
    Public Shared Code1463 As String
    Public Shared Code1464 As String
    Public Shared Code1465 As String
    Public Shared Code1466 As String
    Public Shared Code1467 As String
    Public Shared Code1468 As String
    Public Shared Code1469 As String
    Public Shared Code1470 As String
    Public Shared Code1471 As String
    Public Shared Code1472 As String
    Public Shared Code1473 As String
    Public Shared Code1474 As String
    Public Shared Code1475 As String
    Public Shared Code1476 As String
    Public Shared Code1477 As String
    Public Shared Code1478 As String
    Public Shared Code1479 As String
    Public Shared Code1480 As String
    Public Shared Code1481 As String
    Public Shared Code1482 As String
    Public Shared Code1483 As String
    Public Shared Code1484 As String
    Public Shared Code1485 As String
    Public Shared Code1486 As String
    Public Shared Code1487 As String
    Public Shared Code1488 As String
    Public Shared Code1489 As String
    Public Shared Code1490 As String
    ''' <summary>
    ''' A reader on one thread gets either the old or the new reference while another thread writes,
    ''' never a mix of the two, because a reference write is atomic in .NET. Nothing ensures that
    ''' several fields written together are seen together by another thread.
    ''' </summary>
    Public Shared Code1491 As String
    Public Shared Code1492 As String
    Public Shared Code1493 As String
    Public Shared Code1494 As String
    Public Shared Code1495 As String
    Public Shared Code1496 As String
    Public Shared Code1497 As String
    Public Shared Code1498 As String
    Public Shared Code1499 As String
    Public Shared Code1500 As String
    Public Shared Code1501 As String
    Public Shared Code1502 As String
    Public Shared Code1503 As String
    Public Shared Code1504 As String
    Public Shared Code1505 As String
    Public Shared Code1506 As String
    Public Shared Code1507 As String
    Public Shared Code1508 As String
    Public Shared Code1509 As String
    Public Shared Code1510 As String
    Public Shared Code1511 As String
    Public Shared Code1512 As String
    Public Shared Code1513 As String
    Public Shared Code1514 As String
    Public Shared Code1515 As String
    Public Shared Code1516 As String
    Public Shared Code1517 As String
    Public Shared Code1518 As String
    Public Shared Code1519 As String
    Public Shared Code1520 As String
    Public Shared Code1521 As String
    Public Shared Code1522 As String
    Public Shared Code1523 As String
    Public Shared Code1524 As String
    Public Shared Code1525 As String
    Public Shared Code1526 As String
    Public Shared Code1527 As String
    Public Shared Code1528 As String
    Public Shared Code1529 As String
    Public Shared Code1530 As String
    Public Shared Code1531 As String
    Public Shared Code1532 As String
    Public Shared Code1533 As String
    Public Shared Code1534 As String
    Public Shared Code1535 As String
    Public Shared Code1536 As String
    Public Shared Code1537 As String
    Public Shared Code1538 As String
    Public Shared Code1539 As String
    Public Shared Code1540 As String
    Public Shared Code1541 As String
    Public Shared Code1542 As String
    Public Shared Code1543 As String
    Public Shared Code1544 As String
    Public Shared Code1545 As String
    Public Shared Code1546 As String
    Public Shared Code1547 As String
    Public Shared Code1548 As String
    Public Shared Code1549 As String
    Public Shared Code1550 As String
    Public Shared Code1551 As String
    Public Shared Code1552 As String
    Public Shared Code1553 As String
    Public Shared Code1554 As String
    Public Shared Code1555 As String
    Public Shared Code1556 As String
    Public Shared Code1557 As String
    Public Shared Code1558 As String
    Public Shared Code1559 As String
    Public Shared Code1560 As String
    Public Shared Code1561 As String
    Public Shared Code1562 As String
    Public Shared Code1563 As String
    Public Shared Code1564 As String
    Public Shared Code1565 As String
    Public Shared Code1566 As String
    Public Shared Code1567 As String
    Public Shared Code1568 As String
    Public Shared Code1569 As String
    Public Shared Code1570 As String
    Public Shared Code1571 As String
    Public Shared Code1572 As String
    Public Shared Code1573 As String
    Public Shared Code1574 As String
    Public Shared Code1575 As String
    Public Shared Code1576 As String
    Public Shared Code1577 As String
    Public Shared Code1578 As String
    Public Shared Code1579 As String
    Public Shared Code1580 As String
    Public Shared Code1581 As String
    Public Shared Code1582 As String
    Public Shared Code1583 As String
    Public Shared Code1584 As String
    Public Shared Code1585 As String
    Public Shared Code1586 As String
    Public Shared Code1587 As String
    Public Shared Code1588 As String
    Public Shared Code1589 As String
    Public Shared Code1590 As String
    ''' <summary>
    ''' Reflection that lists this class's fields sees each of these separately. Type.GetFields with
    ''' the Public and Static flags returns every numbered field together with the other Shared
    ''' fields and the constants, since a Const is stored as a static literal field.
    ''' </summary>
    Public Shared Code1591 As String
    Public Shared Code1592 As String
    Public Shared Code1593 As String
    Public Shared Code1594 As String
    Public Shared Code1595 As String
    Public Shared Code1596 As String
    Public Shared Code1597 As String
    Public Shared Code1598 As String
    Public Shared Code1599 As String
    Public Shared Code1600 As String
    Public Shared Code1601 As String
    Public Shared Code1602 As String
    Public Shared Code1603 As String
    Public Shared Code1604 As String
    Public Shared Code1605 As String
    Public Shared Code1606 As String
    Public Shared Code1607 As String
    Public Shared Code1608 As String
    Public Shared Code1609 As String
    Public Shared Code1610 As String
    Public Shared Code1611 As String
    Public Shared Code1612 As String
    Public Shared Code1613 As String
    Public Shared Code1614 As String
    Public Shared Code1615 As String
    Public Shared Code1616 As String
    Public Shared Code1617 As String
    Public Shared Code1618 As String
    Public Shared Code1619 As String
    Public Shared Code1620 As String
    Public Shared Code1621 As String
    Public Shared Code1622 As String
    Public Shared Code1623 As String
    Public Shared Code1624 As String
    Public Shared Code1625 As String
    Public Shared Code1626 As String
    Public Shared Code1627 As String
    Public Shared Code1628 As String
    Public Shared Code1629 As String
    Public Shared Code1630 As String
    Public Shared Code1631 As String
    Public Shared Code1632 As String
    Public Shared Code1633 As String
    Public Shared Code1634 As String
    Public Shared Code1635 As String
    Public Shared Code1636 As String
    Public Shared Code1637 As String
    Public Shared Code1638 As String
    Public Shared Code1639 As String
    Public Shared Code1640 As String
    Public Shared Code1641 As String
    Public Shared Code1642 As String
    Public Shared Code1643 As String
    Public Shared Code1644 As String
    Public Shared Code1645 As String
    Public Shared Code1646 As String
    Public Shared Code1647 As String
    Public Shared Code1648 As String
    Public Shared Code1649 As String
    Public Shared Code1650 As String
    Public Shared Code1651 As String
    Public Shared Code1652 As String
    Public Shared Code1653 As String
    Public Shared Code1654 As String
    Public Shared Code1655 As String
    Public Shared Code1656 As String
    Public Shared Code1657 As String
    Public Shared Code1658 As String
    Public Shared Code1659 As String
    Public Shared Code1660 As String
    Public Shared Code1661 As String
    Public Shared Code1662 As String
    Public Shared Code1663 As String
    Public Shared Code1664 As String
    Public Shared Code1665 As String
    Public Shared Code1666 As String
    Public Shared Code1667 As String
    Public Shared Code1668 As String
    Public Shared Code1669 As String
    Public Shared Code1670 As String
    Public Shared Code1671 As String
    Public Shared Code1672 As String
    Public Shared Code1673 As String
    Public Shared Code1674 As String
    Public Shared Code1675 As String
    Public Shared Code1676 As String
    Public Shared Code1677 As String
    Public Shared Code1678 As String
    Public Shared Code1679 As String
    Public Shared Code1680 As String
    Public Shared Code1681 As String
    Public Shared Code1682 As String
    Public Shared Code1683 As String
    Public Shared Code1684 As String
    Public Shared Code1685 As String
    Public Shared Code1686 As String
    Public Shared Code1687 As String
    Public Shared Code1688 As String
    Public Shared Code1689 As String
    Public Shared Code1690 As String
    ''' <summary>
    ''' FieldInfo.IsLiteral is False for these fields and True for the Const members below. Code
    ''' that walks the fields by reflection can use it to tell settable strings from constants;
    ''' calling SetValue on a literal field fails.
    ''' </summary>
    Public Shared Code1691 As String
    Public Shared Code1692 As String
    Public Shared Code1693 As String
    Public Shared Code1694 As String
    Public Shared Code1695 As String
    Public Shared Code1696 As String
    Public Shared Code1697 As String
    Public Shared Code1698 As String
    Public Shared Code1699 As String
    Public Shared Code1700 As String
    Public Shared Code1701 As String
    Public Shared Code1702 As String
    Public Shared Code1703 As String
    Public Shared Code1704 As String
    Public Shared Code1705 As String
    Public Shared Code1706 As String
    Public Shared Code1707 As String
    Public Shared Code1708 As String
    Public Shared Code1709 As String
    Public Shared Code1710 As String
    Public Shared Code1711 As String
    Public Shared Code1712 As String
    Public Shared Code1713 As String
    Public Shared Code1714 As String
    Public Shared Code1715 As String
    Public Shared Code1716 As String
    Public Shared Code1717 As String
    Public Shared Code1718 As String
    Public Shared Code1719 As String
    Public Shared Code1720 As String
    Public Shared Code1721 As String
    Public Shared Code1722 As String
    Public Shared Code1723 As String
    Public Shared Code1724 As String
    Public Shared Code1725 As String
    Public Shared Code1726 As String
    Public Shared Code1727 As String
    Public Shared Code1728 As String
    Public Shared Code1729 As String
    Public Shared Code1730 As String
    Public Shared Code1731 As String
    Public Shared Code1732 As String
    Public Shared Code1733 As String
    Public Shared Code1734 As String
    Public Shared Code1735 As String
    Public Shared Code1736 As String
    Public Shared Code1737 As String
    Public Shared Code1738 As String
    Public Shared Code1739 As String
    Public Shared Code1740 As String
    Public Shared Code1741 As String
    Public Shared Code1742 As String
    Public Shared Code1743 As String
    Public Shared Code1744 As String
    Public Shared Code1745 As String
    Public Shared Code1746 As String
    Public Shared Code1747 As String
    Public Shared Code1748 As String
    Public Shared Code1749 As String
    Public Shared Code1750 As String
    Public Shared Code1751 As String
    Public Shared Code1752 As String
    Public Shared Code1753 As String
    Public Shared Code1754 As String
    Public Shared Code1755 As String
    Public Shared Code1756 As String
    Public Shared Code1757 As String
    Public Shared Code1758 As String
    Public Shared Code1759 As String
    Public Shared Code1760 As String
    Public Shared Code1761 As String
    Public Shared Code1762 As String
    Public Shared Code1763 As String
    Public Shared Code1764 As String
    Public Shared Code1765 As String
    Public Shared Code1766 As String
    Public Shared Code1767 As String
    Public Shared Code1768 As String
    Public Shared Code1769 As String
    Public Shared Code1770 As String
    Public Shared Code1771 As String
    Public Shared Code1772 As String
    Public Shared Code1773 As String
    Public Shared Code1774 As String
    Public Shared Code1775 As String
    Public Shared Code1776 As String
    Public Shared Code1777 As String
    Public Shared Code1778 As String
    Public Shared Code1779 As String
    Public Shared Code1780 As String
    Public Shared Code1781 As String
    Public Shared Code1782 As String
    Public Shared Code1783 As String
    Public Shared Code1784 As String
    Public Shared Code1785 As String
    Public Shared Code1786 As String
    Public Shared Code1787 As String
    Public Shared Code1788 As String
    Public Shared Code1789 As String
    Public Shared Code1790 As String
    Public Shared Code1791 As String
    Public Shared Code1792 As String
    Public Shared Code1793 As String
    ''' <summary>
    ''' Code1794 is the last of the numbered fields. The named constants that follow cannot be
    ''' assigned at run time, unlike these fields.
    ''' </summary>
    Public Shared Code1794 As String

    ' XmlSettingsStore: the rate file's element and attribute names. An entry's table is the
    ' section element that holds it.
    Public Const ROOT As String = "Settings"
    ''' <summary>
    ''' Each Const here is implicitly Shared and is read as CharCodeConverter.CATEGORIES_ROOT and so
    ''' on. The compiler copies a Const's value into every place that uses it, so another assembly
    ''' sees a changed value only after it is compiled again. XML names are case-sensitive, so the
    ''' text must match the file exactly: "categories" would not match "Categories".
    ''' </summary>
    Public Const CATEGORIES_ROOT As String = "Categories"
    ''' <summary>
    ''' An attribute name belongs to the element it sits on, so this and PAYMENT_COUNT_ATTRIBUTE can
    ''' both hold "count" without clashing, as long as they sit on different elements. In XML a
    ''' missing attribute is simply absent, so wherever a count is parsed, a file without one needs
    ''' handling there.
    ''' </summary>
    Public Const COUNT_ATTRIBUTE As String = "count"
    ''' <summary>
    ''' Like every name here, this must be a valid XML name, with no spaces and no leading digit, or
    ''' it cannot be written to or read from a file. Renaming it means existing rate files, which
    ''' still use the old element name, no longer match.
    ''' </summary>
    Public Const PAYMENTS_ROOT As String = "Payments"
    ''' <summary>
    ''' This holds the same text as COUNT_ATTRIBUTE but is a separate literal, so changing one does
    ''' not change the other. If both sections are to keep one attribute name, both constants must
    ''' be edited together.
    ''' </summary>
    Public Const PAYMENT_COUNT_ATTRIBUTE As String = "count"
    ''' <summary>
    ''' Because this is defined as CATEGORIES_ROOT, each entry element has the same name as its
    ''' section, and changing CATEGORIES_ROOT renames both. A search by name alone, such as
    ''' XDocument.Descendants(CATEGORY_ENTRY), therefore returns the section element as well as
    ''' every entry inside it. Entries have to be picked out by level, as the children of the
    ''' section.
    ''' </summary>
    Public Const CATEGORY_ENTRY As String = CATEGORIES_ROOT
    ''' <summary>
    ''' PAYMENT_ENTRY is defined from PAYMENTS_ROOT in the same way, so the same level rule applies.
    ''' For example, a file with a payment section holding one payment gives two elements of that
    ''' name, not one.
    ''' </summary>
    Public Const PAYMENT_ENTRY As String = PAYMENTS_ROOT
    ''' <summary>
    ''' The text promises that rates read before a failure stay in effect. Any change to how loading
    ''' handles an error has to keep this wording true, or the wording has to change with it.
    ''' </summary>
    Public Const LOAD_ERROR_TEXT As String = "The rate file could not be read in full. Rates read before the error are kept."
    ''' <summary>
    ''' This short title is kept apart from LOAD_ERROR_TEXT, so either text can change without the
    ''' other.
    ''' </summary>
    Public Const LOAD_ERROR_TITLE As String = "Rate file"

    ' AboutForm
    Public Const OkButtonName As String = "btnOK"
    ''' <summary>
    ''' This caption is kept apart from the control name in OkButtonName. The visible text can be
    ''' reworded or translated without renaming the control that name lookups and resource keys
    ''' depend on.
    ''' </summary>
    Public Const OkButtonText As String = "OK"
    ''' <summary>
    ''' Every FontName constant for this form holds the same family name, but each is its own
    ''' literal: TitleFontName, VersionFontName, DetailsFontName, LinkFontName, FooterFontName and
    ''' InfoFontName. A change to one affects only the label that reads it. A Font created from a
    ''' family that is not installed falls back to a default family without an error, so a misspelt
    ''' name shows up as a wrong font, not an exception.
    ''' </summary>
    Public Const TitleFontName As String = "FreeSans"
    ''' <summary>
    ''' In Windows Forms, a lookup such as Controls(name) matches this text ignoring case. If two
    ''' controls on one form share a name, such a lookup returns the first of them.
    ''' </summary>
    Public Const TitleLabelName As String = "lblTitle"
    ''' <summary>
    ''' The title text is independent of the window caption in FormText, so the two can differ.
    ''' Changing the application's title means editing both.
    ''' </summary>
    Public Const TitleLabelText As String = "Selling Fee Calculator"
    Public Const VersionFontName As String = "FreeSans"
    Public Const VersionLabelName As String = "lblVersion"
    ''' <summary>
    ''' The version shown is a literal, so it changes only when this constant is edited. It does not
    ''' follow the assembly's version number; a release that changes one must change the other by
    ''' hand.
    ''' </summary>
    Public Const VersionLabelText As String = "Version 1.0"
    Public Const DetailsFontName As String = "FreeSans"
    Public Const DetailsLabelName As String = "lblDetails"
    Public Const DetailsLabelText As String = "Listing, feature and payment fees"
    Public Const LinkFontName As String = "FreeSans"
    ''' <summary>
    ''' Unlike the lbl and btn names of the other controls, this keeps the name the designer gives a
    ''' first LinkLabel. Code that finds the control by name must use this exact text, and renaming
    ''' it here alone leaves any designer code that uses the old name out of step.
    ''' </summary>
    Public Const LinkLabelName As String = "LinkLabel1"
    ''' <summary>
    ''' The text shown on the link and the address it opens are separate constants. The shown text
    ''' has no scheme and no trailing slash, while LinkTarget is a full absolute address. Moving the
    ''' site means editing both, or the link shows one address and opens another.
    ''' </summary>
    Public Const LinkLabelText As String = "www.example.com"
    ''' <summary>
    ''' LinkTarget includes its scheme, so it parses as an absolute Uri as it stands. The shown text
    ''' in LinkLabelText would not, since without a scheme it is a relative reference.
    ''' </summary>
    Public Const LinkTarget As String = "http://www.example.com/"
    Public Const FooterFontName As String = "FreeSans"
    Public Const FooterLabelName As String = "lblFooter"
    Public Const FooterLabelText As String = "Fees shown are estimates."
    ''' <summary>
    ''' The key has the form control name, a dot, then the property, which is the form Windows Forms
    ''' resource files use for designer values: LogoPictureName "picLogo" joined with ".Image" gives
    ''' exactly this key. The two are separate literals, so renaming the picture box through
    ''' LogoPictureName leaves this key pointing at the old name unless it is edited too.
    ''' </summary>
    Public Const LogoImageKey As String = "picLogo.Image"
    Public Const LogoPictureName As String = "picLogo"
    Public Const InfoFontName As String = "FreeSans"
    Public Const InfoLabelName As String = "lblInfo"
    ''' <summary>
    ''' The info text refers to the same rate file as LOAD_ERROR_TEXT and LOAD_ERROR_TITLE, so
    ''' wording about that file in one place has to be kept consistent with the others by hand.
    ''' </summary>
    Public Const InfoLabelText As String = "Rates are read from the rate file."
    ''' <summary>
    ''' The form's Name property and its class name are independent in Windows Forms. Renaming the
    ''' form's class does not change this value, and changing this value does not rename the class.
    ''' </summary>
    Public Const FormName As String = "AboutForm"
    ''' <summary>
    ''' The caption is separate from FormName, so it can be reworded or translated without changing
    ''' the form's name.
    ''' </summary>
    Public Const FormText As String = "About"

    ' FeeCalculatorForm. The two number formats give text that Decimal.Parse reads back.
    Public Const CurrencyFormat As String = "{0:0.00}"
    ''' <summary>
    ''' ClearedTextFormat holds the same format as CurrencyFormat but is its own literal, so one can
    ''' change without the other. Formatting a zero with it gives "0.00", text that still parses as
    ''' a number.
    ''' </summary>
    Public Const ClearedTextFormat As String = "{0:0.00}"
    ''' <summary>
    ''' The message names only zero. A negative starting bid is not covered by this wording, so a
    ''' check that rejects negative bids needs wording of its own.
    ''' </summary>
    Public Const ZeroBidError As String = "The starting bid cannot be zero."
    ''' <summary>
    ''' The three listing-fee messages cover separate cases, and only one order of checks lets each
    ''' of them appear: first empty text, then text that does not parse, then a parsed value below
    ''' zero. Empty text also fails to parse, so checking the format first would show
    ''' ListingFeeFormatError for an empty box, and this message could never appear.
    ''' </summary>
    Public Const ListingFeeRequiredError As String = "Enter a listing fee."
    ''' <summary>
    ''' Decimal.Parse with its default styles accepts a leading minus sign, so "-2.50" counts as a
    ''' number and is left to the negative check. Text such as "abc" or "2.5.0" fails to parse and
    ''' matches this message.
    ''' </summary>
    Public Const ListingFeeFormatError As String = "The listing fee must be a number."
    ''' <summary>
    ''' Only values below zero fit this message. A fee of exactly 0 is not negative, so this rule
    ''' does not reject a free listing.
    ''' </summary>
    Public Const ListingFeeNegativeError As String = "The listing fee cannot be negative."
    ''' <summary>
    ''' The general message points the user to the marked boxes instead of naming them, so it stays
    ''' correct however many boxes fail. The per-box messages above carry the detail.
    ''' </summary>
    Public Const ValidationErrorMessage As String = "Some values are not valid. Correct the boxes marked with an error icon."
    Public Const ValidationErrorTitle As String = "Invalid input"
    ''' <summary>
    ''' The fee keys are exact-text camel-case names. A key that differs in one letter, such as
    ''' SizeInstallFee with a capital S, is a different key wherever the lookup is case-sensitive.
    ''' </summary>
    Public Const SizeInstallFeeKey As String = "sizeInstallFee"
    ''' <summary>
    ''' The install and insert keys for one size differ only in their middle word, Install against
    ''' Insert. A swapped key is still a well-formed key, so nothing here catches the mix-up.
    ''' </summary>
    Public Const SizeInsertFeeKey As String = "sizeInsertFee"
    ''' <summary>
    ''' The item name includes a hyphen and a capital S. Under Visual Basic's default Option Compare
    ''' Binary, an = comparison with a list entry succeeds only on exactly this text, so "Super
    ''' size" or "super-size" would not match.
    ''' </summary>
    Public Const SuperSizeItemName As String = "Super-size"
    ''' <summary>
    ''' Each super-size key is its own literal, not built from the matching size key. Renaming a
    ''' size key therefore does not rename its super-size counterpart; both must be edited to stay
    ''' in step.
    ''' </summary>
    Public Const SuperSizeInstallFeeKey As String = "superSizeInstallFee"
    Public Const SuperSizeInsertFeeKey As String = "superSizeInsertFee"
    ''' <summary>
    ''' The caption ends in a space, so a value appended straight after it stands apart from the
    ''' colon. With InstallationCostFormat and 1.5, the whole reads "Installation cost: £1.50".
    ''' </summary>
    Public Const InstallationCostCaption As String = "Installation cost: "
    ''' <summary>
    ''' The pound sign is a literal in the format, and the number after it follows the 0.00 rules
    ''' above: 0.3 gives "£0.30". A negative value keeps its sign after the pound sign, so -1.5
    ''' gives "£-1.50", since the sign belongs to the number part. Because this text holds a
    ''' currency sign, a plain Decimal.Parse does not read it back the way it reads CurrencyFormat
    ''' text.
    ''' </summary>
    Public Const InstallationCostFormat As String = "£{0:0.00}"
    ''' <summary>
    ''' The caption starts with vbCrLf, a carriage return and line feed, so text joined after an
    ''' installation line starts a new line: "Installation cost: £1.50" &amp; InsertionCostCaption
    ''' &amp; "£0.30" gives two lines. Used at the very start of a text, the same characters leave
    ''' an empty first line.
    ''' </summary>
    Public Const InsertionCostCaption As String = vbCrLf & "Insertion cost: "
    ''' <summary>
    ''' This has the same format as InstallationCostFormat but is a separate literal, so the two
    ''' lines can be formatted differently. For 0.05 it gives "£0.05".
    ''' </summary>
    Public Const InsertionCostFormat As String = "£{0:0.00}"
    ''' <summary>
    ''' Under a binary comparison, a list entry must read exactly "Bold" to match this text; "bold"
    ''' would not.
    ''' </summary>
    Public Const BoldItemText As String = "Bold"
    ''' <summary>
    ''' The suffix is written in capitals, and a key built by appending it keeps them: "Bold" &amp;
    ''' AdditionalFeeSuffix gives "BoldADDITIONAL". A case-sensitive store needs that exact
    ''' spelling.
    ''' </summary>
    Public Const AdditionalFeeSuffix As String = "ADDITIONAL"
    ''' <summary>
    ''' Unlike the insertion captions, this caption has no leading line break, so it begins its
    ''' block on the current line. With 0.75, the caption and AdditionalFeeFormat together give
    ''' "Additional fee: £0.75".
    ''' </summary>
    Public Const AdditionalFeeCaption As String = "Additional fee: "
    Public Const AdditionalFeeFormat As String = "£{0:0.00}"
    Public Const InsertionFeeSuffix As String = "INSERTION"
    ''' <summary>
    ''' InsertionFeeKeySuffix is defined as InsertionFeeSuffix, so the two always hold the same
    ''' text, and changing InsertionFeeSuffix changes both. For the key to get a different suffix,
    ''' this line needs its own literal.
    ''' </summary>
    Public Const InsertionFeeKeySuffix As String = InsertionFeeSuffix
    ''' <summary>
    ''' This starts with vbCrLf like InsertionCostCaption, so it begins a new line: "Additional fee:
    ''' £0.75" &amp; InsertionFeeCaption &amp; "£0.20" gives two lines.
    ''' </summary>
    Public Const InsertionFeeCaption As String = vbCrLf & "Insertion fee: "
    Public Const InsertionFeeFormat As String = "£{0:0.00}"
    ''' <summary>
    ''' PicturePriceKey and FreePicturesKey are separate literals with no shared stem, so renaming
    ''' one never renames the other.
    ''' </summary>
    Public Const PicturePriceKey As String = "picturePresentationFee"
    Public Const FreePicturesKey As String = "freePictureLimit"
    ''' <summary>
    ''' Joined in the order prefix, first amount, separator, second amount, suffix, the picture-fee
    ''' pieces give "£0.60 less £0.15" for amounts 0.60 and 0.15 formatted as 0.00. The separator
    ''' carries its own pound sign and the spaces on both sides, so the second amount needs no
    ''' prefix of its own.
    ''' </summary>
    Public Const PictureFeesPrefix As String = "£"
    Public Const PictureFeesSeparator As String = " less £"
    ''' <summary>
    ''' As it stands, the suffix adds no characters. Because it is a Const, giving it text later
    ''' changes every place that appends it once that code is compiled again.
    ''' </summary>
    Public Const PictureFeesSuffix As String = ""
    ''' <summary>
    ''' PictureCostPrefix holds the same pound sign as PictureFeesPrefix but is its own literal, so
    ''' the single cost and the fee pair can use different signs. "£" joined with 1.20 formatted as
    ''' 0.00 gives "£1.20".
    ''' </summary>
    Public Const PictureCostPrefix As String = "£"
    ''' <summary>
    ''' The price addresses are full absolute https addresses with a trailing slash, so each parses
    ''' as an absolute Uri with no base and needs no scheme added, unlike LinkLabelText.
    ''' </summary>
    Public Const RoyalMailPricesUrl As String = "https://www.royalmail.com/"
    ''' <summary>
    ''' The two price addresses are independent constants, so either can change alone.
    ''' </summary>
    Public Const ParcelForcePricesUrl As String = "https://www.parcelforce.com/"

    ' Hidden strings of CurrencyCalculatorForm and SettingsForm. They hold no text here.
    Public Shared អ As String = String.Empty
    ''' <summary>
    ''' Unlike the numbered fields, each of these has an initializer. The class's shared
    ''' initialization runs those initializers once, in the order written here, before code first
    ''' reads the fields. A value a caller assigns afterwards replaces the initial one for the rest
    ''' of the run.
    ''' </summary>
    Public Shared ឤ As String = String.Empty
    ''' <summary>
    ''' Visual Basic accepts letters from any script as identifier characters, so these names
    ''' declare ordinary fields. Two names that look alike on screen are still separate fields if
    ''' their characters differ.
    ''' </summary>
    Public Shared ឦ As String = String.Empty
    Public Shared ឨ As String = String.Empty
    Public Shared ឪ As String = String.Empty
    Public Shared ឬ As String = String.Empty
    Public Shared ឮ As String = String.Empty
    Public Shared ឰ As String = String.Empty
    Public Shared ឲ As String = String.Empty
    ''' <summary>
    ''' From here, short Latin names are mixed in among the others. Each is Public and Shared, so
    ''' code outside the class reaches it as CharCodeConverter.ad and so on, and code inside the
    ''' class by the bare name.
    ''' </summary>
    Public Shared ad As String = String.Empty
    Public Shared af As String = String.Empty
    Public Shared an As String = String.Empty
    Public Shared ah As String = String.Empty
    Public Shared ap As String = String.Empty
    Public Shared aj As String = String.Empty
    Public Shared ar As String = String.Empty
    Public Shared al As String = String.Empty
    Public Shared au As String = String.Empty
    Public Shared ᙂ As String = String.Empty
    Public Shared ᙄ As String = String.Empty
    Public Shared ᙆ As String = String.Empty
    Public Shared ᙈ As String = String.Empty
    Public Shared ᙊ As String = String.Empty
    Public Shared ᙘ As String = String.Empty
    Public Shared ᙎ As String = String.Empty
    Public Shared ᙾ As String = String.Empty
    Public Shared ᙒ As String = String.Empty
    Public Shared ᙔ As String = String.Empty
    Public Shared ᙖ As String = String.Empty
    Public Shared ᙀ As String = String.Empty
    Public Shared ᙚ As String = String.Empty
    Public Shared ᙙ As String = String.Empty
    Public Shared ᙞ As String = String.Empty
    Public Shared ᙠ As String = String.Empty
    Public Shared ᙢ As String = String.Empty
    Public Shared ᙤ As String = String.Empty
    Public Shared ᙦ As String = String.Empty
    Public Shared ᙨ As String = String.Empty
    Public Shared ᙪ As String = String.Empty
    Public Shared ᙬ As String = String.Empty
    ''' <summary>
    ''' Inside this class, an unqualified f, h, i, k, m, o, r, t, v or z that is not declared
    ''' locally binds to the Shared field of that name. A method that declares its own local of one
    ''' of these names hides the field for the rest of that method, so the same name can mean two
    ''' different variables in different members.
    ''' </summary>
    Public Shared f As String = String.Empty
    Public Shared ᙰ As String = String.Empty
    Public Shared ᙲ As String = String.Empty
    Public Shared ᝂ As String = String.Empty
    Public Shared ᝄ As String = String.Empty
    Public Shared ᝆ As String = String.Empty
    Public Shared ᝈ As String = String.Empty
    Public Shared ᝊ As String = String.Empty
    Public Shared h As String = String.Empty
    Public Shared ᝎ As String = String.Empty
    Public Shared i As String = String.Empty
    Public Shared k As String = String.Empty
    Public Shared m As String = String.Empty
    Public Shared o As String = String.Empty
    Public Shared ᝀ As String = String.Empty
    Public Shared r As String = String.Empty
    Public Shared t As String = String.Empty
    Public Shared v As String = String.Empty
    Public Shared ᝠ As String = String.Empty
    Public Shared ᝢ As String = String.Empty
    Public Shared ᝤ As String = String.Empty
    Public Shared ᝦ As String = String.Empty
    Public Shared ᝨ As String = String.Empty
    Public Shared ᝪ As String = String.Empty
    Public Shared ᝬ As String = String.Empty
    Public Shared ᝮ As String = String.Empty
    Public Shared ᝰ As String = String.Empty
    Public Shared z As String = String.Empty
    Public Shared គ As String = String.Empty
    Public Shared ង As String = String.Empty
    Public Shared ឆ As String = String.Empty
    Public Shared ឈ As String = String.Empty
    Public Shared ដ As String = String.Empty
    Public Shared ម As String = String.Empty
    Public Shared ណ As String = String.Empty
    ''' <summary>
    ''' Adding a member to any part of this Partial class whose name matches one of these, ignoring
    ''' case, is a duplicate declaration and will not compile. A new name such as AA or Aa collides
    ''' with aa.
    ''' </summary>
    Public Shared aa As String = String.Empty
    Public Shared ធ As String = String.Empty
    Public Shared ប As String = String.Empty
    Public Shared ព As String = String.Empty
    Public Shared ក As String = String.Empty
    Public Shared រ As String = String.Empty
    Public Shared យ As String = String.Empty
    Public Shared ឞ As String = String.Empty
    Public Shared ហ As String = String.Empty
    ''' <summary>
    ''' Moving a declaration within this block changes only when its initializer runs relative to
    ''' the others, since shared initializers run in textual order. Each initializer here is a plain
    ''' assignment that reads no other field, so reordering them does not change any value.
    ''' </summary>
    Public Shared bd As String = String.Empty
    Public Shared bf As String = String.Empty
    Public Shared bh As String = String.Empty
    Public Shared bj As String = String.Empty
    Public Shared bl As String = String.Empty
    Public Shared bn As String = String.Empty
    Public Shared bp As String = String.Empty
    Public Shared br As String = String.Empty
    Public Shared bt As String = String.Empty
    Public Shared bv As String = String.Empty
    Public Shared bx As String = String.Empty
    Public Shared bz As String = String.Empty
    Public Shared cb As String = String.Empty
    Public Shared cd As String = String.Empty
    Public Shared cf As String = String.Empty
    Public Shared ch As String = String.Empty
    Public Shared cj As String = String.Empty
    Public Shared cl As String = String.Empty
    Public Shared cn As String = String.Empty
    Public Shared ᠾ As String = String.Empty
    Public Shared cq As String = String.Empty
    Public Shared cs As String = String.Empty
    Public Shared cu As String = String.Empty
    Public Shared cv As String = String.Empty
    Public Shared cx As String = String.Empty
    Public Shared cz As String = String.Empty
    Public Shared db As String = String.Empty
    ''' <summary>
    ''' Some editors or fonts cannot show the characters in these names and draw boxes in their
    ''' place. The characters still differ, so copy a name from its declaration rather than retyping
    ''' it.
    ''' </summary>
    Public Shared ᠠ As String = String.Empty
    Public Shared ᠢ As String = String.Empty
    Public Shared ᠤ As String = String.Empty
    Public Shared ᠦ As String = String.Empty
    Public Shared ᠨ As String = String.Empty
    Public Shared ᠪ As String = String.Empty
    Public Shared ᠬ As String = String.Empty
    Public Shared ᠮ As String = String.Empty
    Public Shared ᠰ As String = String.Empty
    Public Shared ᠲ As String = String.Empty
    Public Shared ᡂ As String = String.Empty
    Public Shared ᡄ As String = String.Empty
    Public Shared ᡆ As String = String.Empty
    Public Shared ᡈ As String = String.Empty
    Public Shared ᡊ As String = String.Empty
    Public Shared ᡘ As String = String.Empty
    Public Shared ᡎ As String = String.Empty
    ''' <summary>
    ''' Unlike the Const members above, these are fields, so callers read their values at run time
    ''' from this class rather than from copies compiled into the caller. A changed initializer here
    ''' reaches other assemblies without recompiling them.
    ''' </summary>
    Public Shared dc As String = String.Empty
    Public Shared ᡒ As String = String.Empty
    Public Shared ᡔ As String = String.Empty
    Public Shared ᡖ As String = String.Empty
    Public Shared ᡀ As String = String.Empty
    Public Shared ᡚ As String = String.Empty
    Public Shared ᡙ As String = String.Empty
    Public Shared ᡞ As String = String.Empty
    Public Shared ᡠ As String = String.Empty
    Public Shared ᡢ As String = String.Empty
    Public Shared ᡤ As String = String.Empty
    Public Shared ᡦ As String = String.Empty
    Public Shared ᡨ As String = String.Empty
    ''' <summary>
    ''' This is the last field of the class, so a field added after it is initialized after all of
    ''' the above, and a new initializer there that reads one of these fields sees its assigned
    ''' value. An initializer placed earlier that reads a field declared later sees Nothing, because
    ''' that field's own initializer has not yet run.
    ''' </summary>
    Public Shared ᡪ As String = String.Empty

End Class
