#!/usr/bin/perl
# 国民の祝日と休日
#   perl Holiday.pl FY FM FD TY TM TD [/w]
# 期間 (両端を含む) の祝日・休日を「年-月-日,名前」で 1 行ずつ (CRLF) 出力する。最後の /w は使わない。
use strict;
use warnings;
use Time::Local qw(timegm);

my ($fy, $fm, $fd, $ty, $tm, $td) = @ARGV;

# 1970-01-01 からの日数と曜日 (0 = 日曜, 1970-01-01 は木曜)
sub day  { int(timegm(0, 0, 12, $_[2], $_[1] - 1, $_[0]) / 86400) }
sub wday { ($_[0] + 4) % 7 }

# m 月の第 n 月曜日
sub nth_monday {
    my ($y, $m, $n) = @_;
    return 1 + (8 - wday(day($y, $m, 1))) % 7 + 7 * ($n - 1);
}

# 春分日・秋分日 (1900〜2099 年の近似式)
sub equinox {
    my ($y, $base1900, $base1980) = @_;
    return int($base1900 + 0.242194 * ($y - 1980) - int(($y - 1983) / 4)) if $y < 1980;
    return int($base1980 + 0.242194 * ($y - 1980) - int(($y - 1980) / 4));
}

# その年の「国民の祝日」(皇室の慶弔による休日を含む)
sub holidays_of {
    my $y = shift;
    my @list = (
        [1, 1, '元日'],
        [1, $y < 2000 ? 15 : nth_monday($y, 1, 2), '成人の日'],
        [2, 11, '建国記念の日'],
        [3, equinox($y, 20.8357, 20.8431), '春分の日'],
        [4, 29, $y < 1989 ? '天皇誕生日' : $y < 2007 ? 'みどりの日' : '昭和の日'],
        [5, 3, '憲法記念日'],
        [5, 5, 'こどもの日'],
        [9, $y < 2003 ? 15 : nth_monday($y, 9, 3), '敬老の日'],
        [9, equinox($y, 23.2588, 23.2488), '秋分の日'],
        [11, 3, '文化の日'],
        [11, 23, '勤労感謝の日'],
    );
    push @list, [2, 23, '天皇誕生日'] if $y >= 2020;
    push @list, [5, 4, 'みどりの日'] if $y >= 2007;
    push @list, [12, 23, '天皇誕生日'] if $y >= 1989 && $y <= 2018;
    if ($y == 2020) {
        push @list, [7, 23, '海の日'], [7, 24, 'スポーツの日'], [8, 10, '山の日'];
    } elsif ($y == 2021) {
        push @list, [7, 22, '海の日'], [7, 23, 'スポーツの日'], [8, 8, '山の日'];
    } else {
        push @list, [7, $y < 2003 ? 20 : nth_monday($y, 7, 3), '海の日'] if $y >= 1996;
        push @list, [8, 11, '山の日'] if $y >= 2016;
        push @list, [10, $y < 2000 ? 10 : nth_monday($y, 10, 2), $y < 2020 ? '体育の日' : 'スポーツの日'];
    }
    push @list, [2, 24, '昭和天皇の大喪の礼'] if $y == 1989;
    push @list, [11, 12, '即位礼正殿の儀'] if $y == 1990;
    push @list, [6, 9, '皇太子徳仁親王の結婚の儀'] if $y == 1993;
    push @list, [5, 1, '天皇の即位の日'], [10, 22, '即位礼正殿の儀'] if $y == 2019;
    return map { day($y, $_->[0], $_->[1]) => $_->[2] } @list;
}

my %holiday = map { holidays_of($_) } $fy - 1 .. $ty + 1;
my $law1973 = day(1973, 4, 12);
my $law1985 = day(1985, 12, 27);
my $law2007 = day(2007, 1, 1);

for my $d (day($fy, $fm, $fd) .. day($ty, $tm, $td)) {
    my $name = $holiday{$d};

    # 振替休日: 日曜の祝日の翌日 (2007 年からは、その後の祝日でない最初の日)
    if (!defined $name && $d >= $law1973) {
        for (my $p = $d - 1; $holiday{$p}; $p--) {
            if (wday($p) == 0) { $name = '振替休日'; last }
            last if $d < $law2007;
        }
    }

    # 国民の休日: 祝日にはさまれた日 (2007 年までは日曜を除く)
    if (!defined $name && $d >= $law1985 && $holiday{$d - 1} && $holiday{$d + 1}
        && ($d >= $law2007 || wday($d) != 0)) {
        $name = '国民の休日';
    }

    next unless defined $name;
    my @t = gmtime($d * 86400);
    printf "%d-%02d-%02d,%s\r\n", $t[5] + 1900, $t[4] + 1, $t[3], $name;
}
