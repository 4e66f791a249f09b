#!/usr/bin/perl
# 月齢
#   perl MoonPhase_getAge.pl FY FM FD TY TM TD [/w]
# 期間の毎日について、日本時間正午の月齢 (直前の新月からの日数) を「年-月-日,月齢」で出力する。
use strict;
use warnings;
use FindBin;
use lib $FindBin::Bin;
use MoonPhase;

my ($fy, $fm, $fd, $ty, $tm, $td) = @ARGV;

my $k = first_k($fy, $fm);
for (my $jd = cal2jd($fy, $fm, $fd); $jd <= cal2jd($ty, $tm, $td); $jd++) {
    my $noon = $jd + 0.5 - 9 / 24;
    $k++ while phase_jd($k + 1) <= $noon;
    printf "%d-%02d-%02d,%.1f\r\n", jd2cal($jd), $noon - phase_jd($k);
}
